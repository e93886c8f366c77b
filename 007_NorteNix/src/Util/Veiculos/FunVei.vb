Namespace Util.Veiculos
    ''' <summary>
    ''' Shared helpers of the vehicle area: the local domain tables of vehicle codes and the plate
    ''' conversion. The database handler is created on first use and dropped on Logoff.
    ''' </summary>
    Public Class FunVei

        Private Shared WithEvents moEventosServidor As Servidor.FunServ.EventosServidor
        Private Shared moTrataBD As MDI.GDD.ManutBD = Nothing

        Friend Shared Function getTrataBD() As MDI.GDD.ManutBD
            ' Not created in design mode, where this returns Nothing. All tables are refreshed
            ' once per creation.
            If moTrataBD Is Nothing AndAlso Not FunGen.DesignMode Then
                moTrataBD = New MDI.GDD.ManutBD("VEI", 1, True)
                moTrataBD.AtualizaTodasTabelas()

                moEventosServidor = Servidor.FunServ.getObjetoEventos
            End If
            Return moTrataBD
        End Function

        ''' <summary>
        ''' Name of the local domain table of the given kind of vehicle code.
        ''' </summary>
        Public Shared Function getNomeDominio(ByVal iDominio As VeiDominios) As String
            Select Case iDominio
                Case VeiDominios.Categoria
                    Return "VEICategorias"
                Case VeiDominios.Carroceria
                    Return "VEICarrocerias"
                Case VeiDominios.Combustivel
                    Return "VEICombustiveis"
                Case VeiDominios.Cor
                    Return "VEICores"
                Case VeiDominios.Especie
                    Return "VEIEspecies"
                Case VeiDominios.Procedencia
                    Return "VEIProcedencias"
                Case VeiDominios.Tipo
                    Return "VEITipos"
                Case Else
                    Return ""
            End Select
        End Function

        Public Shared Function getDescricao(ByVal iDominio As VeiDominios, ByVal iCodigo As Integer) As String
            Return getTrataBD.DescrDominio(getNomeDominio(iDominio), iCodigo)
        End Function

        ''' <summary>
        ''' The numeric part of the plate, the four characters after the three letters. On a
        ''' Mercosul plate (ABC1D23) the letter in the fifth position stands for the digit of the
        ''' old plate, A = 0 to J = 9, so ABC1D23 gives "1323". Anything shorter than 7 characters
        ''' gives its digits only.
        ''' </summary>
        Public Shared Function CalculaPlacaEmNumeros(ByVal sPlaca As String) As String
            Dim s As String = UCase(Trim(sPlaca & "")).Replace("-", "")
            If s.Length = 7 Then
                s = s.Substring(3)
                If s.Chars(1) >= "A"c AndAlso s.Chars(1) <= "J"c Then
                    s = s.Chars(0) & CStr(AscW(s.Chars(1)) - AscW("A"c)) & s.Substring(2)
                End If
                Return s
            End If
            Dim sRet As String = ""
            For Each c As Char In s
                If Char.IsDigit(c) Then sRet &= c
            Next
            Return sRet
        End Function

        Private Shared Sub moEventosServidor_Logoff() Handles moEventosServidor.Logoff
            moTrataBD = Nothing
        End Sub

    End Class
End Namespace
