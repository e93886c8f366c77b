Namespace Util
    ''' <summary>
    ''' Informações de versão e identificação de um assembly, no lugar do objeto App do VB6. Os
    ''' valores vêm dos atributos do assembly; quando um atributo falta, o nome informado é usado
    ''' (textos) ou o valor fica vazio/zero.
    ''' </summary>
    Public Class AppInfo
        Private moAssembly As System.Reflection.Assembly
        Private msNome As String

        Public Sub New(ByVal oAssembly As System.Reflection.Assembly, ByVal sNome As String)
            moAssembly = oAssembly
            msNome = sNome
        End Sub

        Private Function Atributo(Of T As Attribute)() As T
            If moAssembly Is Nothing Then Return Nothing
            Return CType(Attribute.GetCustomAttribute(moAssembly, GetType(T)), T)
        End Function

        Private Function Versao() As Version
            If moAssembly Is Nothing Then Return New Version(0, 0, 0, 0)
            Return moAssembly.GetName.Version
        End Function

        Public Function Title() As String
            Dim a As System.Reflection.AssemblyTitleAttribute = Atributo(Of System.Reflection.AssemblyTitleAttribute)()
            If a IsNot Nothing AndAlso a.Title <> "" Then Return a.Title
            Return msNome
        End Function

        Public Function Major() As Integer
            Return Versao.Major
        End Function

        Public Function Minor() As Integer
            Return Versao.Minor
        End Function

        ''' <summary>
        ''' The fourth part of the assembly version (the third, Build, has no VB6 counterpart).
        ''' </summary>
        Public Function Revision() As Integer
            Return Math.Max(Versao.Revision, 0)
        End Function

        ''' <summary>
        ''' AssemblyDescription, or "" when it is missing.
        ''' </summary>
        Public Function Comments() As String
            Dim a As System.Reflection.AssemblyDescriptionAttribute = Atributo(Of System.Reflection.AssemblyDescriptionAttribute)()
            If a IsNot Nothing AndAlso a.Description IsNot Nothing Then Return a.Description
            Return ""
        End Function

        Public ReadOnly Property FileDescription() As String
            Get
                Return Title()
            End Get
        End Property

        Public ReadOnly Property ProductName() As String
            Get
                Dim a As System.Reflection.AssemblyProductAttribute = Atributo(Of System.Reflection.AssemblyProductAttribute)()
                If a IsNot Nothing AndAlso a.Product <> "" Then Return a.Product
                Return msNome
            End Get
        End Property

        ''' <summary>
        ''' The assembly's folder, without the trailing separator (as App.Path).
        ''' </summary>
        Public ReadOnly Property Path() As String
            Get
                If moAssembly Is Nothing OrElse moAssembly.Location = "" Then Return ""
                Return System.IO.Path.GetDirectoryName(moAssembly.Location)
            End Get
        End Property

        ''' <summary>
        ''' The assembly's file name without extension (as App.EXEName).
        ''' </summary>
        Public ReadOnly Property EXEName() As String
            Get
                If moAssembly Is Nothing OrElse moAssembly.Location = "" Then Return msNome
                Return System.IO.Path.GetFileNameWithoutExtension(moAssembly.Location)
            End Get
        End Property
    End Class
End Namespace
