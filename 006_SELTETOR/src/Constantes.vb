''' <summary>
''' Classe pública contendo as constantes utilizadas no componente Cdv.
''' </summary>
Public Class Constantes
    Class NomePecas
        ''' <summary>
        ''' Const values are copied into calling code at compile time, so a change to this text only
        ''' reaches other assemblies after they are rebuilt.
        ''' </summary>
        Public Const ConjChassiMonobloco As String = "Conj. Chassi/Monobloco"
        Public Const Motor As String = "Motor"
        Public Const Chassi As String = "Chassi"
        Public Const ConjChassi As String = "Conj. Chassi"
        Public Const Monobloco As String = "Monobloco"
    End Class

    ''' <summary>
    ''' The four code sets share no value, so a code is True for at most one check; codes in none,
    ''' such as 1, 9 or 15, are False for all four.
    ''' </summary>
    Public Class TiposVeiculoSucata
        ''' <summary>
        ''' The arrays are private, so their contents can only be read through the functions below.
        ''' </summary>
        Private Shared ReadOnly SucataMotosComMotor() As Integer = New Integer() {2, 3, 4, 5, 21}
        Private Shared ReadOnly SucataMotosSemMotor() As Integer = New Integer() {24}
        Private Shared ReadOnly SucataAutosComMotor() As Integer = New Integer() {6, 7, 8, 13, 14, 17, 18, 19, 20, 22, 23, 25, 26}
        Private Shared ReadOnly SucataAutosSemMotor() As Integer = New Integer() {10, 11}

        Public Shared Function IsSucataMotosComMotor(CodTipoVeiculo As Integer) As Boolean
            ' Array.Exists scans the set linearly; e.g. 21 gives True here, while 24 gives False
            ' here and True in IsSucataMotosSemMotor.
            Return Array.Exists(SucataMotosComMotor, Function(x) x = CodTipoVeiculo)
        End Function
        Public Shared Function IsSucataMotosSemMotor(CodTipoVeiculo As Integer) As Boolean
            Return Array.Exists(SucataMotosSemMotor, Function(x) x = CodTipoVeiculo)
        End Function
        Public Shared Function IsSucataAutosComMotor(CodTipoVeiculo As Integer) As Boolean
            Return Array.Exists(SucataAutosComMotor, Function(x) x = CodTipoVeiculo)
        End Function
        Public Shared Function IsSucataAutosSemMotor(CodTipoVeiculo As Integer) As Boolean
            Return Array.Exists(SucataAutosSemMotor, Function(x) x = CodTipoVeiculo)
        End Function
    End Class
    Public Class CdvTVGPreferences
        Public Const ErrorTab As Integer = 24
        Public Const RowHeight As Integer = 20
        Public Const IconHeight As Integer = 20
        Public Const LeftCtrl As Integer = 0
        Public Const LeftCtrlInc As Integer = 20
        Public Const ColDefaultWidth As Integer = 100
        Public Const MaxWidth As Integer = 670
    End Class
    Public Class CdvTVGOriginario
        ''' <summary>
        ''' Each value is the same text as its constant's name.
        ''' </summary>
        Public Const CdvTVGSucata As String = "CdvTVGSucata"
        Public Const CdvTVGComponente As String = "CdvTVGComponente"
        Public Const CdvTVGComponentePassivo As String = "CdvTVGComponentePassivo"
        Public Const CdvTVGDesmonte As String = "CdvTVGDesmonte"
        Public Const CdvTVGMontagem As String = "CdvTVGMontagem"
        Public Const CdvTVGNFItens As String = "CdvTVGNFItens"
    End Class

    Public Class TiposVeiculoRestricoes
        ''' <summary>
        ''' The two sets share no code, so a restriction is either CRVA, alerta or neither; e.g. 6
        ''' is only CRVA, 1 is only alerta, 8 is in neither.
        ''' </summary>
        Private Shared ReadOnly RestricoesCRVA() As Integer = New Integer() {6, 31, 32, 34, 35, 37, 40, 43, 44, 45, 46, 50}
        Private Shared ReadOnly RestricoesAlerta() As Integer = New Integer() {1, 2, 3, 4, 5, 7, 11, 12, 13, 14, 20, 21, 22, 23, 30, 33, 36, 38, 41, 47, 48, 49}

        Public Shared Function IsRestricoesCRVA(CodRestricao As Integer) As Boolean
            ' Linear scan; any code outside the set, including 0 or negatives, returns False.
            Return Array.Exists(RestricoesCRVA, Function(x) x = CodRestricao)
        End Function
        Public Shared Function IsRestricoesAlerta(CodRestricao As Integer) As Boolean
            Return Array.Exists(RestricoesAlerta, Function(x) x = CodRestricao)
        End Function
    End Class

End Class
