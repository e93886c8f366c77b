''' <summary>
''' Stores Placa and Chassi strings and derives two read-only views from them: contemPlaca reports
''' whether Placa has visible text, and Value joins both strings for display.
''' </summary>
Public Class PlacaChassiED

#Region " Propriedade  Placa "

    Private m_sPlaca As String
    Public Property Placa() As String
        Get
            Return Me.m_sPlaca
        End Get
        Set(ByVal Value As String)
            Me.m_sPlaca = Value
        End Set
    End Property
#End Region


#Region " Propriedade  Chassi "

    Private m_sChassi As String
    Public Property Chassi() As String
        Get
            Return Me.m_sChassi
        End Get
        Set(ByVal Value As String)
            Me.m_sChassi = Value
        End Set
    End Property

#End Region

    Public ReadOnly Property contemPlaca() As Boolean
        Get
            ' Trimming means a Placa made only of spaces counts as absent here, although Value
            ' below still uses the untrimmed text.
            Return (Not Me.m_sPlaca Is Nothing AndAlso Not String.IsNullOrEmpty(Me.m_sPlaca.Trim))
        End Get
    End Property

#Region " Propriedade Value "

    Private m_sValue As String
    Public ReadOnly Property Value() As String
        Get

            ' Value is rebuilt on every read and cached in m_sValue. The & operator treats Nothing
            ' as empty, so Placa "ABC" with no Chassi gives "ABC / ".
            Me.m_sValue = Me.m_sPlaca & " / " & Me.m_sChassi

            ' Both parts empty gives exactly " / ", which becomes an empty string; with only Placa
            ' empty the result is Chassi alone, without the separator.
            If Me.m_sValue.Equals(" / ") Then
                Me.m_sValue = String.Empty
            ElseIf String.IsNullOrEmpty(Me.m_sPlaca) Then
                Me.m_sValue = Me.m_sChassi
            End If

            Return Me.m_sValue

        End Get
    End Property

#End Region

End Class
