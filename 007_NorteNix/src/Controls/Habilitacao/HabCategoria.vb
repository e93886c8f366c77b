' Wraps the cboCategoria combo so it can be used as a category picker for codes such as A, B, AB,
' ACC and ACCB. The wrapper forwards colours, enabled state, read-only state, label, position and
' permissions to that combo. Setting TipoCategoria fills the list through
' FunHab.MontaComboCategorias, using the Combinacao and CategAtual values, so those must be set
' first. RetirarItemCategoria then prunes the list. Value converts between the combo text, where
' ACC is spelled out, and a stored form that uses X and, for the unified types, three-character
' codes. Typed text is uppercased in KeyPress, moved along in KeyDown, and capped and matched
' against the list in TextChanged.
Imports NorteNix.Util.Habilitacao
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports Microsoft.VisualBasic.Compatibility
Imports NorteNix.Controls.Gerais
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Controls.Habilitacao

Namespace Controls.Habilitacao
Public Class HabCategoria
   Inherits BaseHab
   Implements IprControleComPermissao
   Implements IprReadOnly

   ''' <summary>
   ''' Raised after this control's TextChanged whenever the inner combo's selection changes.
   ''' </summary>
   Public Event SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

   Public Sub New()
      Me.InitializeComponent()

      cboCategoria.Items.Clear()
      msNaoCat = ";"
      mbUsarBranco = False
      mbDigitando = False
      mbChange = False
   End Sub
   ''' <summary>
   ''' Re-entry flag for cboCategoria_TextChanged, because that handler's own Text assignments fire
   ''' the event again.
   ''' </summary>
   Private mbChange As Boolean
   Private miTipoCategoria As TiposDeCategoria
   Public Property TipoCategoria() As TiposDeCategoria
      Get
         Return miTipoCategoria

      End Get
      Set(ByVal value As TiposDeCategoria)
         ' The type is stored before the design-mode exit, so the designer keeps the value without
         ' filling the list.
         miTipoCategoria = value


         If NorteNix.Util.FunGen.DesignMode() Then Exit Property

         cboCategoria.Items.Clear()
         ' The blank entry appears only if UsarBranco was set before TipoCategoria.
         If mbUsarBranco Then cboCategoria.Items.Add("")

         Dim asCats() As String = Nothing

         ' asCats is passed together with the combination and current category stored through
         ' Combinacao and CategAtual, and the loop below reads asCats afterwards.
         FunHab.MontaComboCategorias(miTipoCategoria, asCats, miCombServ, msCategAtual)

         ' Starts at 1, so element 0 of asCats never becomes a list item.
         For i As Short = 1 To UBound(asCats)
            cboCategoria.Items.Add(asCats(i))
         Next

      End Set
   End Property

   ''' <summary>
   ''' Getter example: text "ACCB" becomes "XB", and with UnificadosA2 it becomes "X B". Text "B"
   ''' becomes "  B" with two leading spaces. For other types the X form is returned unpadded.
   ''' </summary>
   Public Property Value() As String
      Get

         Dim c As String

         'Controle interno
         If InStr(1, cboCategoria.Text, "ACC", CompareMethod.Binary) > 0 Then
            c = Replace(cboCategoria.Text, "ACC", "X")
         Else
            c = cboCategoria.Text
         End If

         If TipoCategoria = TiposDeCategoria.UnificadosA2 Or TipoCategoria = TiposDeCategoria.UnificadosA3 Then
            Select Case c
               Case "B" : c = "  B"
               Case "C" : c = "  C"
               Case "D" : c = "  D"
               Case "E" : c = "  E"
               Case "AB" : c = "A B"
               Case "AC" : c = "A C"
               Case "AD" : c = "A D"
               Case "AE" : c = "A E"
               Case "XB" : c = "X B"
               Case "XC" : c = "X C"
               Case "XD" : c = "X D"
               Case "XE" : c = "X E"

            End Select
         End If


         Return c

      End Get
      Set(ByVal Value As String)

         ' Setter example: "x b" is uppercased to "X B", turned into "ACC B", and with a unified
         ' type ends as "ACCB". Every X in the input is replaced, not only a leading one.
         Value = UCase(Value)

         'Controle interno
         If InStr(1, UCase(Value), "X", CompareMethod.Binary) > 0 Then
            Value = Replace(Value, "X", "ACC")
         End If


         If TipoCategoria = TiposDeCategoria.UnificadosA2 Or TipoCategoria = TiposDeCategoria.UnificadosA3 Then
            Select Case Value
               Case "  B" : Value = "B"
               Case "  C" : Value = "C"
               Case "  D" : Value = "D"
               Case "  E" : Value = "E"
               Case "A B" : Value = "AB"
               Case "A C" : Value = "AC"
               Case "A D" : Value = "AD"
               Case "A E" : Value = "AE"
               Case "ACC B" : Value = "ACCB"
               Case "ACC C" : Value = "ACCC"
               Case "ACC D" : Value = "ACCD"
               Case "ACC E" : Value = "ACCE"

            End Select

         End If

         cboCategoria.Text = Value

      End Set
   End Property
   Private msNaoCat As String
   ''' <summary>
   ''' Removes listed categories from the items already present, so it only has an effect after
   ''' TipoCategoria has filled the combo.
   ''' </summary>
   Public Property RetirarItemCategoria() As String
      Get
         Return msNaoCat
      End Get

      Set(ByVal Value As String)
         Dim asCats() As String
         Dim i, idx As Short

         ' All spaces are stripped and the text is uppercased, and this normalised form is what
         ' the getter returns.
         Value = UCase(Replace(Value, " ", ""))

         'adapatação para o perfil das habilitações do RENAEST
         If Value <> "" And Value <> ";" Then
            asCats = Value.Split(";"c)

            ' The loop stops before the last split element, so each code must end with ';'. For
            ' example, "B;C;" removes B and C, while "B;C" removes only B.
            For i = 0 To UBound(asCats) - 1
               ' fAchaCat matches case-sensitively, and codes that are not in the list are skipped
               ' without error.
               idx = fAchaCat(asCats(i))

               If idx >= 0 Then
                  cboCategoria.Items.RemoveAt(idx)
               End If
            Next
         End If

         msNaoCat = Value
      End Set
   End Property

   Private mbUsarBranco As Boolean
   Public Property UsarBranco() As Boolean
      Get
         Return mbUsarBranco
      End Get
      Set(ByVal value As Boolean)
         mbUsarBranco = value
      End Set
   End Property


   Public Overrides Property BackColor() As Color
      Get
         Return cboCategoria.BackColor
      End Get

      Set(ByVal Value As Color)
         cboCategoria.BackColor = Value
      End Set
   End Property


   Public Overrides Property ForeColor() As Color
      Get
         Return cboCategoria.ForeColor
      End Get

      Set(ByVal Value As Color)
         cboCategoria.ForeColor = Value
      End Set
   End Property

   Default Public ReadOnly Property List(ByVal iIndex As Short) As String
      Get
         List = VB6.GetItemString(cboCategoria, iIndex)
      End Get

   End Property

   ''' <summary>
   ''' Only copies the item's text into the combo; it does not set the combo's own selected index.
   ''' </summary>
   Public WriteOnly Property ListIndex() As Short
      Set(ByVal Value As Short)
         cboCategoria.Text = VB6.GetItemString(cboCategoria, Value)
      End Set
   End Property


   Public Shadows Property Enabled() As Boolean
      Get
         Return cboCategoria.Enabled
      End Get

      Set(ByVal Value As Boolean)
         cboCategoria.Enabled = Value
      End Set
   End Property


   Public Property [ReadOnly]() As Boolean Implements IprReadOnly.ReadOnly
      Get
         Return cboCategoria.ReadOnly
      End Get

      Set(ByVal Value As Boolean)
         cboCategoria.ReadOnly = Value
         ' A read-only picker is also taken out of the tab order.
         Me.TabStop = Not Value
      End Set
   End Property


   Public ReadOnly Property Text() As String
      Get
         Return cboCategoria.Text
      End Get

   End Property
   Public Property LabelText() As String
      Get
         Return cboCategoria.LabelText
      End Get
      Set(ByVal value As String)
         cboCategoria.LabelText = value
      End Set
   End Property

   Public ReadOnly Property ListCount() As Short
      Get
         Return cboCategoria.Items.Count
      End Get

   End Property

   Public Overloads Property LeftControl() As Integer
      Get
         Return cboCategoria.LeftControl
      End Get
      Set(ByVal value As Integer)
         cboCategoria.LeftControl = value
      End Set
   End Property
   Public WriteOnly Property Combinacao() As Short
      Set(ByVal Value As Short)
         miCombServ = Value
      End Set
   End Property
   Private miCombServ As Short
   Private msCategAtual As String
   Public WriteOnly Property CategAtual() As String
      Set(ByVal Value As String)
         msCategAtual = Value
      End Set
   End Property


   ''' <summary>
   ''' Returns the index of the first item whose text exactly equals sTexto, case-sensitive. Returns
   ''' -1 for blank or whitespace-only input, or when nothing matches.
   ''' </summary>
   Private Function fAchaCat(ByRef sTexto As String) As Short
      Dim iNumItens, i As Short
      Dim sTexto1 As String

      iNumItens = Len(Trim(sTexto))

      If iNumItens > 0 Then
         For i = 0 To cboCategoria.Items.Count - 1
            sTexto1 = VB6.GetItemString(cboCategoria, i)
             If sTexto1 = sTexto Then
               Return i
            End If
         Next
      End If

      Return -1
   End Function

   Public Sub RemoveItem(ByRef Index As Short)
      ' An out-of-range index is silently ignored.
      If Index >= 0 And Index <= cboCategoria.Items.Count - 1 Then
         cboCategoria.Items.RemoveAt(Index)
      End If

   End Sub

   ''' <summary>
   ''' Case-insensitive, and removes only the first match. Empty text or an empty list does nothing,
   ''' but a missing item throws.
   ''' </summary>
   Public Sub RemovePorTexto(ByRef sTexto As String)
      Dim i As Short
      Dim sTexto1 As String

      If sTexto <> "" And cboCategoria.Items.Count > 0 Then
         For i = 0 To cboCategoria.Items.Count - 1
            sTexto1 = VB6.GetItemString(cboCategoria, i)
            If UCase(sTexto) = UCase(sTexto1) Then
               cboCategoria.Items.RemoveAt(i)
               Exit Sub
            End If
         Next

         Throw New Exception("Item não existe na lista.")
      End If

   End Sub

   ''' <summary>
   ''' The text is trimmed before it is added. Because Index is ByRef, the caller receives the
   ''' position actually used when appending.
   ''' </summary>
   Public Sub AddItem(ByRef NewValue As String, Optional ByRef Index As Short = -1)
      'adapatação para o perfil das habilitações do RENAEST
      NewValue = Trim(NewValue)

      If Index = -1 Then 'adicionar ao fim
         Index = cboCategoria.Items.Count
         cboCategoria.Items.Insert(Index, NewValue)
      ElseIf Index < cboCategoria.Items.Count - 1 Then
         cboCategoria.Items.Insert(Index, NewValue)
      ElseIf Index >= cboCategoria.Items.Count - 1 Then
         Index = cboCategoria.Items.Count
         cboCategoria.Items.Insert(Index, NewValue)
      End If

   End Sub

   ''' <summary>
   ''' Clears the text unless its uppercased form is a known code of its length: A–E, A1–A3, AB–AE,
   ''' ACC, A1B–A3E, or ACCB–ACCE. Lowercase input passes the check but is left in lowercase.
   ''' </summary>
   Public Sub ValidaTextoCombo()
      Dim sTexto As String

      sTexto = UCase(cboCategoria.Text)

      If Len(sTexto) = 1 Then
         If sTexto <> "A" And sTexto <> "B" And sTexto <> "C" And sTexto <> "D" And sTexto <> "E" Then
            cboCategoria.Text = ""
         End If
      ElseIf Len(sTexto) = 2 Then
         If sTexto <> "A1" And sTexto <> "A2" And sTexto <> "A3" And sTexto <> "AB" And sTexto <> "AC" Then
            If sTexto <> "AD" And sTexto <> "AE" Then
               cboCategoria.Text = ""
            End If
         End If
      ElseIf Len(sTexto) = 3 Then
         If sTexto <> "ACC" And sTexto <> "A1B" And sTexto <> "A1C" And sTexto <> "A1D" Then
            If sTexto <> "A1E" And sTexto <> "A2B" And sTexto <> "A2C" And sTexto <> "A2D" Then
               If sTexto <> "A2E" And sTexto <> "A3B" And sTexto <> "A3C" And sTexto <> "A3D" Then
                  If sTexto <> "A3E" Then
                     cboCategoria.Text = ""
                  End If
               End If
            End If
         End If
      ElseIf Len(sTexto) = 4 Then
         If sTexto <> "ACCB" And sTexto <> "ACCC" And sTexto <> "ACCD" And sTexto <> "ACCE" Then
            cboCategoria.Text = ""
         End If
      Else
         cboCategoria.Text = ""
      End If

   End Sub

   ''' <summary>
   ''' Adds sTexto only if no item already matches it ignoring case. It is inserted before the first
   ''' item that sorts after it, or before the first two-character item other than A1, A2 or A3.
   ''' </summary>
   Private Sub AdicionaCatPret(ByRef sTexto As String)
      Dim bAchou As Boolean
      Dim iItem As Short

      bAchou = False
      For iItem = 0 To cboCategoria.Items.Count - 1
         If UCase(VB6.GetItemString(cboCategoria, iItem)) = UCase(sTexto) Then
            bAchou = True
            Exit For
         End If
      Next

      If Not bAchou Then
         For iItem = 0 To cboCategoria.Items.Count - 1
            ' Example: with items A1, A2, AB, inserting "B" stops at AB because AB has two
            ' characters. "B" then goes to index 2, ahead of the combined codes.
            If UCase(VB6.GetItemString(cboCategoria, iItem)) > UCase(sTexto) Then
               Exit For
            ElseIf CShort(Len(VB6.GetItemString(cboCategoria, iItem))) = 2 And VB6.GetItemString(cboCategoria, iItem) <> "A1" And VB6.GetItemString(cboCategoria, iItem) <> "A2" And VB6.GetItemString(cboCategoria, iItem) <> "A3" Then
               Exit For
            End If
         Next
      End If

      ' When the loop runs to completion, iItem equals Items.Count, so the new item is appended.
      If iItem = cboCategoria.Items.Count And Not bAchou Then
         cboCategoria.Items.Add(sTexto)
      ElseIf Not bAchou Then
         cboCategoria.Items.Insert(iItem, sTexto)
      End If

   End Sub

   Public Sub AdicionaCatPretB()
      Call AdicionaCatPret("B")
   End Sub

   Public Sub AdicionaCatPretC()
      Call AdicionaCatPretB()
      Call AdicionaCatPret("C")
   End Sub

   Public Sub AdicionaCatPretD()
      Call AdicionaCatPretC()
      Call AdicionaCatPret("D")
   End Sub

   ''' <summary>
   ''' Each higher category pulls in the lower ones first, so this adds B, C, D and E in that order,
   ''' skipping any already present.
   ''' </summary>
   Public Sub AdicionaCatPretE()
      Call AdicionaCatPretD()
      Call AdicionaCatPret("E")
   End Sub

   ''' <summary>
   ''' Clear empties both the text and the list, whereas Limpa below only blanks the text.
   ''' </summary>
   Public Sub Clear()
      cboCategoria.Text = ""
      cboCategoria.Items.Clear()

   End Sub

   Public Sub Limpa()
      cboCategoria.Text = ""

   End Sub
   Private mbDigitando As Boolean
   Private Sub cboCategoria_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboCategoria.TextChanged
      'como tem combo, causa duploclick.. para prevenir isto, não façamos nada
      Dim ValorIndex As Integer
      ' The nested event caused by this handler's own Text change sees the flag set, resets it and
      ' returns unprocessed.
      If mbChange Then
         mbChange = False
         ValorIndex = -1
         Exit Sub
      Else
         mbChange = True
      End If

        Dim lSelStart As Short = cboCategoria.SelectionStart

      ' Anything longer than four characters is cut to four by FunGen.strRight, and the caret is
      ' placed after the fourth character.
      If Len(cboCategoria.Text) > 4 Then
         cboCategoria.Text = NorteNix.Util.FunGen.strRight(cboCategoria.Text, 4)
         cboCategoria.SelectionStart = 4
      End If

      Dim sTexto As String = LCase(cboCategoria.Text)

      If sTexto <> "" Then
         For ValorIndex = 0 To cboCategoria.Items.Count - 1
            ' A prefix match alone does nothing. The item is applied only when the typed text,
            ' uppercased, equals that item exactly.
            If LCase(Strings.Left(VB6.GetItemString(cboCategoria, ValorIndex), Len(sTexto))) = sTexto Then
               If UCase(sTexto) = VB6.GetItemString(cboCategoria, ValorIndex) Then
                  cboCategoria.Text = VB6.GetItemString(cboCategoria, ValorIndex)
                  ' After a keystroke, the completed item is fully selected so the next key
                  ' replaces it. Setting mbDigitando back to False stops this for programmatic
                  ' changes.
                  If mbDigitando Then
                     cboCategoria.SelectionStart = 0
                     cboCategoria.SelectionLength = 100
                  End If

                  mbDigitando = False

                  OnTextChanged(eventArgs)
                  Exit For
               End If
            End If
         Next
            ' The loop only reaches Items.Count when no exact match was found, so TextChanged is
            ' still raised for partial or unknown text.
            If ValorIndex = cboCategoria.Items.Count Then
                ValorIndex = -1
                OnTextChanged(eventArgs)
            End If
        End If
      mbChange = False

   End Sub

   Private Sub cboCategoria_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboCategoria.SelectedIndexChanged
      OnTextChanged(eventArgs)

      RaiseEvent SelectedIndexChanged(Me, eventArgs)

   End Sub

   ''' <summary>
   ''' While a partial code (one letter, AC, A1–A3 or ACC) is in the box, the caret is moved to its
   ''' end so the next key appends. Back and Delete are left alone.
   ''' </summary>
   Private Sub cboCategoria_KeyDown(ByVal eventSender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCategoria.KeyDown
      If e.KeyCode <> System.Windows.Forms.Keys.Back And e.KeyCode <> System.Windows.Forms.Keys.Delete And Len(cboCategoria.Text) = 1 Then
         cboCategoria.SelectionStart = 1
      End If

      If cboCategoria.Text = "AC" Or cboCategoria.Text = "A1" Or cboCategoria.Text = "A2" Or cboCategoria.Text = "A3" Then
         If e.KeyCode <> System.Windows.Forms.Keys.Back And e.KeyCode <> System.Windows.Forms.Keys.Delete Then
            cboCategoria.SelectionStart = 2
         End If
      End If

      If cboCategoria.Text = "ACC" Then
         If e.KeyCode <> System.Windows.Forms.Keys.Back And e.KeyCode <> System.Windows.Forms.Keys.Delete Then
            cboCategoria.SelectionStart = 3
         End If
      End If

      If Len(cboCategoria.Text) > 4 Then
         cboCategoria.Text = ""
      End If

      ' Marks the next TextChanged as coming from typing, so a matched item gets selected in full.
      mbDigitando = True

   End Sub

   Private Sub cboCategoria_KeyPress(ByVal eventSender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboCategoria.KeyPress
      ' Uppercases each typed character so the text compares equal to the uppercase list items.
      e.KeyChar = UCase(e.KeyChar)
      e.Handled = False
   End Sub

   ''' <summary>
   ''' Permission handling is delegated entirely to the inner combo.
   ''' </summary>
   Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
      Return cboCategoria.InfoPermissao
   End Function

   Public Sub SetaPermissao(ByVal permissoes As Permissao) Implements IprControleComPermissao.SetaPermissao
      cboCategoria.SetaPermissao(permissoes)
   End Sub

End Class
End Namespace
