' Holds the parts of a postal address as plain data objects: an address with its number,
' complement and country, the street it lies on, and that street's municipality. EnderecoED
' contains a LogradouroED and a PaisED, and LogradouroED contains a MunicipioED. Each nested
' object is created empty by its property getter the first time it is read, so callers can assign
' nested fields such as Logradouro.Municipio.UF without building the chain themselves. A Friend
' constructor fills a LogradouroED from a NorteNix.LAO.LogradouroED, and EnderecoFormatado reads
' these objects to build printable address lines.
Option Strict On
Option Explicit On
Namespace Util.Enderecos.ED
    Public Class EnderecoED
        Private moLogradouro As LogradouroED = Nothing
        ''' <summary>
        ''' Starts at 0, and EnderecoFormatado.Linha1 prints the number only when it is greater than
        ''' 0.
        ''' </summary>
        Private msNro As Integer = 0
        Private msComplemento As String = ""
        Private moPais As PaisED = Nothing

        Public Property Logradouro() As LogradouroED
            Get
                ' Reading Logradouro never returns Nothing, even after Nothing was assigned,
                ' because the next read replaces it with a new empty LogradouroED.
                If moLogradouro Is Nothing Then
                    moLogradouro = New LogradouroED
                End If
                Return moLogradouro
            End Get
            Set(ByVal Value As LogradouroED)
                moLogradouro = Value
            End Set
        End Property

        Public Property Nro() As Integer
            Get
                Return msNro
            End Get
            Set(ByVal Value As Integer)
                msNro = Value
            End Set
        End Property

        Public Property Complemento() As String
            Get
                Return msComplemento
            End Get
            Set(ByVal Value As String)
                msComplemento = Value
            End Set
        End Property

        Public Property Pais() As PaisED
            Get
                ' Same lazy creation as Logradouro, so Pais.NomePais reads as an empty string
                ' until a country is set.
                If moPais Is Nothing Then
                    moPais = New PaisED
                End If
                Return moPais
            End Get
            Set(ByVal Value As PaisED)
                moPais = Value
            End Set
        End Property
    End Class
    Public Class LogradouroED
        Private moMunicipio As MunicipioED = Nothing
        Private msCEP As String = ""
        ''' <summary>
        ''' Has no initializer, so it starts at the Integer default of 0 like the other codes.
        ''' </summary>
        Private miCodLogrCorreio As Integer
        Private miCodLograd As Integer = 0
        Private msNomeLograd As String = ""
        Private msTipoLograd As String = ""
        Private msBairro As String = ""
        Private miNroFim As Integer = 0
        Private miTrecho As Byte = 0
        Private miInativo As Byte = 0

        Public Sub New()
            ' Runs the Object base constructor, and the Friend overload reaches it through
            ' Me.New() before copying any fields.
            MyBase.new()
        End Sub

        ''' <summary>
        ''' Copies a NorteNix.LAO.LogradouroED field by field after Me.New() runs. The first Municipio
        ''' line goes through the getter, which creates the MunicipioED. NroFim is not copied and
        ''' stays 0.
        ''' </summary>
        Friend Sub New(ByVal edLogradVB6 As NorteNix.LAO.LogradouroED)
            Me.New()
            TipoLogradouro = edLogradVB6.tipoRua
            NomeLogradouro = edLogradVB6.nomeRua
            Bairro = edLogradVB6.bairro
            ' The next two Municipio lines reuse the instance created here, so all three values
            ' end up on the same MunicipioED.
            Municipio.CodigoMunicipio = edLogradVB6.codMunic
            Municipio.NomeMunicipio = edLogradVB6.nomeMunic
            Municipio.UF = edLogradVB6.uf
            CodigoLogradouro = edLogradVB6.codLogr
            CodigoLogradouroCorreio = edLogradVB6.prcLogr
            Trecho = edLogradVB6.indTrecho
            ' CStr turns the source value into text, and Linha2 later reads it back with Val,
            ' printing the CEP only when that number is above 0.
            CEP = CStr(edLogradVB6.cepEbct)
            Inativo = edLogradVB6.inativo
        End Sub

        Public Property Municipio() As MunicipioED
            Get
                ' Same lazy creation as in EnderecoED, so Municipio.NomeMunicipio can be read on a
                ' fresh LogradouroED without a null check.
                If moMunicipio Is Nothing Then
                    moMunicipio = New MunicipioED
                End If
                Return moMunicipio
            End Get
            Set(ByVal Value As MunicipioED)
                moMunicipio = Value
            End Set
        End Property

        Public Property CEP() As String
            Get
                Return msCEP
            End Get
            Set(ByVal Value As String)
                msCEP = Value
            End Set
        End Property

        Public Property CodigoLogradouroCorreio() As Integer
            Get
                Return miCodLogrCorreio
            End Get
            Set(ByVal Value As Integer)
                miCodLogrCorreio = Value
            End Set
        End Property

        Public Property CodigoLogradouro() As Integer
            Get
                Return miCodLograd
            End Get
            Set(ByVal Value As Integer)
                miCodLograd = Value
            End Set
        End Property

        Public Property NomeLogradouro() As String
            Get
                Return msNomeLograd
            End Get
            Set(ByVal Value As String)
                msNomeLograd = Value
            End Set
        End Property

        Public Property TipoLogradouro() As String
            Get
                Return msTipoLograd
            End Get
            Set(ByVal Value As String)
                msTipoLograd = Value
            End Set
        End Property

        Public Property Bairro() As String
            Get
                Return msBairro
            End Get
            Set(ByVal Value As String)
                msBairro = Value
            End Set
        End Property

        ''' <summary>
        ''' Friend, so it is visible only inside this assembly.
        ''' </summary>
        Friend Property NroFim() As Integer
            Get
                Return miNroFim
            End Get
            Set(ByVal Value As Integer)
                miNroFim = Value
            End Set
        End Property

        Public Property Trecho() As Byte
            Get
                Return miTrecho
            End Get
            Set(ByVal Value As Byte)
                miTrecho = Value
            End Set
        End Property

        Public Property Inativo() As Byte
            Get
                Return miInativo
            End Get
            Set(ByVal Value As Byte)
                miInativo = Value
            End Set
        End Property
    End Class
    Public Class MunicipioED

        Private m_CodMunic As Integer = 0
        Private m_NomeMunicipio As String = ""
        ''' <summary>
        ''' Unlike the other strings here it has no initializer and stays Nothing until set, and
        ''' Linha2 checks for Nothing before appending the UF.
        ''' </summary>
        Private m_UF As String
        ''' <summary>
        ''' Short field, so values must fit in -32768 to 32767.
        ''' </summary>
        Private m_CodRenavam As Short = 0

        Public Property CodigoMunicipio() As Integer
            Get
                Return m_CodMunic
            End Get
            Set(ByVal Value As Integer)
                m_CodMunic = Value
            End Set
        End Property

        Public Property NomeMunicipio() As String
            Get
                Return m_NomeMunicipio
            End Get
            Set(ByVal Value As String)
                m_NomeMunicipio = Value
            End Set
        End Property

        Public Property UF() As String
            Get
                Return m_UF
            End Get
            Set(ByVal Value As String)
                m_UF = Value
            End Set
        End Property

        Public Property CodigoRenavam() As Short
            Get
                Return m_CodRenavam
            End Get
            Set(ByVal Value As Short)
                m_CodRenavam = Value
            End Set
        End Property
    End Class

    Public Class PaisED

        ''' <summary>
        ''' A new PaisED has code 0 and an empty name, and Linha2 leaves the country out when the
        ''' name is empty.
        ''' </summary>
        Private m_CodPais As Integer = 0
        Private m_NomePais As String = ""

        Public Property CodigoPais() As Integer
            Get
                Return m_CodPais
            End Get
            Set(ByVal Value As Integer)
                m_CodPais = Value
            End Set
        End Property

        Public Property NomePais() As String
            Get
                Return m_NomePais
            End Get
            Set(ByVal Value As String)
                m_NomePais = Value
            End Set
        End Property
    End Class
End Namespace
