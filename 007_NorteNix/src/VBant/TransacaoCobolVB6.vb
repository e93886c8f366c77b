Imports System

Namespace VBant
''' <summary>
''' Permite acessar dados da TRANSAÇÂO Cobol que têm relação com sEntrada() (ou nada se as mesmas não existirem).
''' </summary>
''' <remarks>O tipo dos métodos desta classe é object, pois os mesmos podem ser:
''' GCISIB.TRANSACAO.CIN (classe)
''' GCISIB.TRANSACAO.FCIN (função)
''' GCISIB.TRANSACAO.FCOUT (função)</remarks>
<System.Reflection.DefaultMember("Cin")> _
Public Class TransacaoCobolVB6
    ''' <summary>
    ''' Every member below is resolved on this object at run time, so a missing member fails only
    ''' when it is called, with a MissingMemberException.
    ''' </summary>
    Private moTrans As Object

    ''' <summary>
    ''' Parâmetro do construtor deve obrigatoriamente ser uma lista de GCISIB.TRANSACAO
    ''' </summary>
    Public Sub New(ByVal oTrans As Object)
        ' No check is made here; a Nothing argument only fails at the first member access.
        moTrans = oTrans
    End Sub

    ''' <summary>
    ''' Retorna o nome da WINDOW original do Gramus utilizado para essa TRANSAÇÃO
    ''' </summary>
    Public Function sWindow() As String
        ' The late-bound result is converted to the declared return type on return; the other
        ' String and Boolean getters follow the same rule.
        Return moTrans.sWindow
    End Function

    ''' <summary>
    ''' Retorna o nome da TRANSAÇÃO
    ''' </summary>
    Public Function sTransacao() As String
        Return moTrans.sTransacao
    End Function

    ''' <summary>
    ''' Retorna o nome do SISTEMA
    ''' </summary>
    Public Function sSistema() As String
        Return moTrans.sSistema
    End Function

    ''' <summary>
    ''' Retorna o nome do JOB que executa essa TRANSAÇÃO
    ''' </summary>
    Public Function sJob() As String
        Return moTrans.sJob
    End Function

    ''' <summary>
    ''' Retorna o nome do PROGRAMA Cobol que mantem essa TRANSAÇÃO
    ''' </summary>
    Public Function sPrograma() As String
        Return moTrans.sPrograma
    End Function

    ''' <summary>
    ''' Retorna True se essa transação usa GCI
    ''' </summary>
    Public Function bGCI() As Boolean
        Return moTrans.bGCI
    End Function

    ''' <summary>
    ''' DataEntrada da TRANSAÇÃO de entrada específica ou do AUTO-GIS ou os campos da TRANSACAO/AUTO-GIS (se sCampo omitido).
    ''' </summary>
    ''' <param name="sNomeCampo">Se omitido, retorna a TRANSACAO/AUTO-GIS</param>
    ''' <remarks>O tipo de DataEntrada não é GCISIB.ENTRADA, mas uma única definição que serve para todos, vide manual do GCI.
    ''' valor: Retorna uma string com o conteúdo do campo da entrada.
    ''' </remarks>
    Public Property Cin(Optional ByVal sNomeCampo = Nothing) As Object
        Get
            ' Without a field name the getter returns, and the setter replaces, the whole
            ' collection.
            If sNomeCampo Is Nothing Then
                Return moTrans.Cin
            Else
                Return moTrans.Cin(sNomeCampo)
            End If
        End Get
        Set(ByVal value As Object)
            If sNomeCampo Is Nothing Then
                moTrans.Cin = value
            Else
                ' Only String, Integer and Short are stored as they are. Any other value,
                ' including Nothing, Long or Decimal, must expose its own valor, which is copied.
                If TypeOf value Is String Or TypeOf value Is Integer Or TypeOf value Is Short Then
                    moTrans.Cin(sNomeCampo).valor = value
                Else
                    moTrans.Cin(sNomeCampo).valor = value.valor
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' DataSaida da TRANSAÇÃO de saída ou os campos da TRANSACAO (se sCampo omitido)
    ''' </summary>
    Public Property Cout(Optional ByVal sNomeCampo = Nothing)
        Get
            If sNomeCampo Is Nothing Then
                Return moTrans.Cout
            Else
                Return moTrans.Cout(sNomeCampo)
            End If
        End Get
        Set(ByVal value)
            If sNomeCampo Is Nothing Then
                moTrans.Cout = value
            Else
                ' Same rule as Cin: only String, Integer and Short go in directly, anything else
                ' must expose valor.
                If TypeOf value Is String Or TypeOf value Is Integer Or TypeOf value Is Short Then
                    moTrans.Cout(sNomeCampo).valor = value
                Else
                    moTrans.Cout(sNomeCampo).valor = value.valor
                End If
            End If
        End Set
    End Property
End Class
End Namespace
