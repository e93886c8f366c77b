Namespace VBant
''' <summary>
''' The GeralPRP of a VB6 MDI host. Every setting is read late-bound from the VB6 PRP object it
''' wraps, under the same name.
''' </summary>
Public Class GeralPrpVB6
    Inherits MDI.GeralPRP

    Private moPRPvb6 As Object

    Public Sub New(ByVal oPRPvb6 As Object)
        ' Stored as given and never read here, so each property gives the VB6 object's value at
        ' the moment it is read, not a copy taken now.
        moPRPvb6 = oPRPvb6
    End Sub

    Public Overrides ReadOnly Property CodeName() As String
        Get
            ' Each getter binds the member by name at run time, so a member the VB6 object lacks,
            ' or a value that cannot convert to the property's type, fails only at that read, not
            ' at construction.
            Return moPRPvb6.CodeName
        End Get
    End Property
    Public Overrides ReadOnly Property AtivarProgressaoNosPrControls() As Boolean
        Get
            Return moPRPvb6.AtivarProgressaoNosPrControls
        End Get
    End Property
    Public Overrides ReadOnly Property UsarPRBarraStatus() As Boolean
        Get
            Return moPRPvb6.UsarPRBarraStatus
        End Get
    End Property
    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return moPRPvb6.GDDModuloID
        End Get
    End Property
    Public Overrides ReadOnly Property GDDVersaoModulo() As Short
        Get
            ' The late-bound result is converted to Short at run time: a VB6 Integer 3 gives 3,
            ' while a Long above 32767 throws an overflow at this read.
            Return moPRPvb6.GDDVersaoModulo
        End Get
    End Property
    Public Overrides ReadOnly Property UsarMTM() As Boolean
        Get
            Return moPRPvb6.UsarMTM
        End Get
    End Property
    Public Overrides ReadOnly Property SistemaCALMETEC() As Boolean
        Get
            Return moPRPvb6.SistemaCALMETEC
        End Get
    End Property
    Public Overrides ReadOnly Property IsOffline() As Boolean
        Get
            Return moPRPvb6.IsOffline
        End Get
    End Property
    Public Overrides ReadOnly Property AmbienteOffLine() As Byte
        Get
            ' Likewise converted to Byte, so only a value from 0 to 255 passes; any other value
            ' overflows here.
            Return moPRPvb6.AmbienteOffLine
        End Get
    End Property
    Public Overrides ReadOnly Property ArquivoINI() As String
        Get
            Return moPRPvb6.ArquivoINI
        End Get
    End Property
    Public Overrides ReadOnly Property WindowPadraoMTM() As String
        Get
            Return moPRPvb6.WindowPadraoMTM
        End Get
    End Property
    Public Overrides ReadOnly Property ExibirMenuPreferencias() As Boolean
        Get
            Return moPRPvb6.ExibirMenuPreferencias
        End Get
    End Property
    Public Overrides ReadOnly Property ExibirJanelaUltimasAlteracoesSistema() As Boolean
        Get
            Return moPRPvb6.ExibirJanelaUltimasAlteracoesSistema
        End Get
    End Property

    ''' <summary>
    ''' Closes the .NET objects created for the VB6 host (the MDI wrapper) and drops the VB6
    ''' object.
    ''' </summary>
    Friend Sub FinalizaObjetos()
        ' Runs while moPRPvb6 is still set, so anything it reads through this GeralPRP still
        ' reaches the VB6 object; after the next line every property read of this instance fails
        ' with a null reference.
        Util.FunGen.FinalizaObjetos()
        moPRPvb6 = Nothing
    End Sub
End Class
End Namespace
