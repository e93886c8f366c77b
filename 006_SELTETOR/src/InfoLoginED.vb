''' <summary>
''' Login values are fixed at construction and exposed read-only, so changing them means creating a
''' new instance. Nothing here checks, trims or rejects empty values.
''' </summary>
Public Class InfoLoginED
    Private _organizacao As String
    Private _matricula As String
    ''' <summary>
    ''' The password is held as a String for the lifetime of the object.
    ''' </summary>
    Private _senha As String

    ''' <summary>
    ''' Retorna o codigo da organização
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property organizacao() As String
        Get
            Return _organizacao
        End Get
    End Property

    ''' <summary>
    ''' Retorna a matrícula
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property matricula() As String
        Get
            Return _matricula
        End Get
    End Property

    ''' <summary>
    ''' Retorna a senha
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property senha() As String
        Get
            Return _senha
        End Get
    End Property

    ''' <summary>
    ''' Instancia a classe InfoLoginED
    ''' </summary>
    ''' <param name="organizacao">organização (somente o código)</param>
    ''' <param name="matricula">número da matrícula</param>
    ''' <param name="senha">senha</param>
    ''' <remarks></remarks>
    Sub New(ByVal organizacao As String, ByVal matricula As String, ByVal senha As String)
        _organizacao = organizacao
        _matricula = matricula
        _senha = senha
    End Sub
End Class
