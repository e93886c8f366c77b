' Implements a numeric entry box for amounts with a set number of decimals. The value is kept as
' formatted text in the base box and converted through Valor. Text and TextMask accept strings in
' comma or dot notation and return the formatted value. On focus the box shows the plain number
' for editing. On losing focus it is reformatted and, if LimpaQuandoZero is on, blanked when zero.
' AutoTab moves focus once the typed length reaches MaxLength.
Imports System.ComponentModel
Imports NorteNix.Util

Namespace Controls.Gerais
Public Class prValor
    Inherits prBaseText
    Implements IprTextMask

    Private mbLimpaQuandoZero As Boolean = True
    Private mbAutoTab As Boolean = True
    Private miTamanho As Byte = 12

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        TipoTexto = TipoDigitacao.NumericoComDecimais
        Decimais = 2
        MyBase.Text = "0,00"
        'Add any initialization after the InitializeComponent() call

    End Sub
    Public Property LimpaQuandoZero() As Boolean
        Get
            Return mbLimpaQuandoZero
        End Get
        Set(ByVal Value As Boolean)
            mbLimpaQuandoZero = Value
            Refresh()
        End Set
    End Property
    Public Property AutoTab() As Boolean
        Get
            Return mbAutoTab
        End Get
        Set(ByVal Value As Boolean)
            mbAutoTab = Value
        End Set
    End Property
    Public Overloads Property Decimais() As Byte
        Get
            Return MyBase.Decimais
        End Get
        Set(ByVal Value As Byte)
            ' Decimals must stay below Tamanho: with the default size of 12, at most 11 are kept.
            If Value >= miTamanho Then
                Value = miTamanho - 1
            ElseIf Value < 0 Then
                Value = 0
            End If
            MyBase.Decimais = Value
        End Set
    End Property

    <Description("Tamanho do campo, incluido o nro de decimais")> _
    Public Property Tamanho() As Byte
        Get
            Return miTamanho
        End Get
        Set(ByVal Value As Byte)
            ' Size is clamped to 1..13, and one extra character is allowed for the decimal
            ' separator, so size 12 with 2 decimals gives a MaxLength of 13.
            If Value < 1 Then
                Value = 1
            ElseIf Value > 13 Then
                Value = 13
            End If
            miTamanho = Value
            Me.MaxLength = miTamanho
            If Decimais > 0 Then Me.MaxLength += 1
        End Set
    End Property

    Public Function ValorEditado() As String
        ValorEditado = FormatNumber(Valor, Decimais, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
    End Function
    Public Function ValorSemMascara() As String
        ValorSemMascara = FunGen.TiraMascara(ValorEditado, True, "")
    End Function

    Public Overrides Property Text() As String
        Get
            Return ValorEditado()
        End Get
        Set(ByVal Value As String)
            ' When both separators appear, dots are treated as grouping and dropped; the comma
            ' then becomes the decimal point for Val. "1.234,56" gives 1234.56, "12,5" gives 12.5,
            ' and non-numeric input sets 0.
            If Value.Contains(".") And Value.Contains(",") Then
                Value = Value.Replace(".", "")
            End If
            Value = Value.Replace(",", ".")
            If IsNumeric(Value) Then
                Valor = Val(Value)
            Else
                Valor = 0
            End If
        End Set
    End Property

    <Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Always), _
     Bindable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property Valor() As Double
        Get
            Dim sTexto As String

            sTexto = MyBase.Text
            ' Reads the base text as dot-grouped with a comma decimal: "1.234,56" becomes
            ' "1234.56" and then 1234.56. Empty text reads as 0.
            If sTexto.Contains(".") Then
                sTexto = sTexto.Replace(".", "")
            End If
            sTexto = sTexto.Replace(",", ".")

            If sTexto = "" Then
                sTexto = "0"
            End If
            Valor = Val(sTexto)
        End Get
        Set(ByVal Value As Double)
            MyBase.Text = FormatNumber(Value, Decimais, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        End Set
    End Property
    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        MyBase.OnLostFocus(e)
        MyBase.Text = ValorEditado()
        ' Blanking happens after the reformat, so a zero value shows as empty rather than as a
        ' formatted zero.
        If mbLimpaQuandoZero AndAlso Valor = 0 Then
            MyBase.Text = ""
        End If
    End Sub
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        ' Replaces the formatted text with the Double's plain string form, so 1234.56 appears
        ' without grouping while it is edited.
        MyBase.Text = Valor
        MyBase.OnGotFocus(e)
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        MyBase.OnTextChanged(e)
        ' The raw text in the box is compared, so the length is that of the typed characters.
        If mbAutoTab AndAlso MyBase.Text.Length = MaxLength Then
            ' Chr(9) is Tab, so focus moves to the next control.
            SendKeys.Send(Chr(9))
        End If
    End Sub
    Public Overrides Sub Refresh()
        MyBase.Refresh()
        ' Zero is blanked only when the box lacks focus, so an entry being edited is not cleared.
        If mbLimpaQuandoZero AndAlso (Valor = 0 And Not HasFocus()) Then
            MyBase.Text = ""
        End If
    End Sub

    Public Property TextMask() As String Implements IprTextMask.TextMask
        Get
            Return ValorEditado()
        End Get
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property
End Class
End Namespace
