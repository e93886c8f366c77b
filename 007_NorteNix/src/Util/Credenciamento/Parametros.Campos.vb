Namespace Util.Credenciamento
Partial Public Class Parametros

    ''' <summary>
    ''' Dim at class level makes these fields Private, so only code inside the Parametros class,
    ''' including its other partial files, can read or set them.
    ''' </summary>
    Dim mdCodigoMunicipioCHC As Double
    Dim mdCodigoLogradouroCHC As Double
    Dim msNumeroCHC As String
    Dim msComplementoCHC As String
    Dim mlCepCHC As Integer
    Dim msNomeResponsavel As String
    Dim msCargoResponsavel As String
    Dim mdValorAulaTeorica As Double
    Dim mdValorAulaPratica As Double
    Dim mdValorAulaPrat_A As Double
    Dim mdValorAulaPrat_B As Double
    Dim mdValorAulaPrat_C As Double
    Dim mdValorAulaPrat_D As Double
    Dim mdValorAulaPrat_E As Double
    ''' <summary>
    ''' Int16 limits this value to the range -32768 through 32767.
    ''' </summary>
    Dim miVersaoParamH011 As Int16
    Dim msDataValidadeCNH As String
    ''' <summary>
    ''' In Visual Basic the 10 is the upper bound, so each of these five arrays holds 11 elements,
    ''' indexed 0 through 10.
    ''' </summary>
    Dim msDocIdentidade(10) As String
    Dim msUFDocIdent(10) As String
    Dim msTipoProfissional(10) As String
    Dim msSAMDVenc(10) As String
    Dim msSAMDVencGAD(10) As String
    Dim msRazao As String
    Dim msVersao As String
    Dim msFone As String
    Dim msVerTabTar As String
    Dim msSetorCreden As String
    Dim msSAMDData As String
    Dim msHora As String
    Dim msCGC As String
    Dim msFoneAntigo As String
    Dim msNome As String
    Dim miOrigem As SistemasGID
    Dim msVerGID As String

End Class
End Namespace
