' Holds the fixed texts, a version number and images that other code reads through shared
' read-only properties to fill report headers and footers, signatures, titles, addresses and phone
' lines. Every text value is a private compile-time constant, so changing one means editing this
' class and rebuilding; nothing here is read from settings. Each text property returns one
' constant directly, though a few return a constant other than the one named like them. Each image
' property takes the picture held by a PictureBox of one shared ImagensParametros instance and
' turns it into BMP bytes through RetornaImagemByte on every call.
Imports NorteNix.Util.Forms

Namespace Util


    ''' <summary>
    ''' Classe com parametros que personalizam as aplicações. Podem ser alterados para clientes. Esta classe deve ser utilizada para atender o requisito 01 (27/06/2011)
    ''' </summary>
    Public Class Parametros

        ''' <summary>
        ''' Callers see this only through Versao, which returns it as Int16.
        ''' </summary>
        Private Const msVersao As Int16 = 27

        ''' <summary>
        ''' The state abbreviation, the state's long name and the city are separate constants, so
        ''' editing one leaves the others unchanged.
        ''' </summary>
        Private Const msUFCalmetec As String = "RS"
        Private Const msDescricaoUFDETRAN As String = "Rio Grande do Sul"
        Private Const msMunicipioCALMETEC As String = "Porto Alegre"

        ''' <summary>
        ''' Each short name is paired with a long description in the next constant. Both are exposed
        ''' separately, so a caller that prints both relies on the two constants being edited
        ''' together.
        ''' </summary>
        Private Const msSiglaEmpresaPD As String = "TELTALIX"
        Private Const msDescricaoEmpresaPD As String = "Empresa Exemplo de Tecnologia"

        Private Const msSiglaEmpresaExaminadora As String = "FUNDAE"
        Private Const msDescricaoEmpresaExaminadora As String = "Fundação de Apoio à Tecnologia e Ciência"

        ''' <summary>
        ''' Office holders' names are kept apart from their titles, and the matching signature
        ''' images come from moImagens rather than from here. A change of office holder therefore
        ''' means editing the name, possibly the title, and the picture behind the ImagemAssinatura
        ''' properties.
        ''' </summary>
        Private Const msNomePresidenteCALMETEC As String = "Carlos Exemplo"
        Private Const msNomePresidenteJARIDETRAN As String = "Ana Exemplo"
        Private Const msNomeCoordenadoraCRI As String = "Beatriz Exemplo"
        Private Const msNomePresidenteCETRAN As String = "Paulo Exemplo"

        ''' <summary>
        ''' Titles for the same offices named above. msTitulo2PresidenteCALMETEC is a second wording
        ''' of one title and is exposed as Titulo2PresidenteCALMETEC. msTituloPresidenteCETRAN is
        ''' exposed by TituloPresidenteCETRAN near the end of the class.
        ''' </summary>
        Private Const msTituloPresidenteJARIDETRAN As String = "Presidenta da JARI-CALMETEC/RS"
        Private Const msTituloPresidenteCALMETEC As String = "Diretor-Geral"
        Private Const msTitulo2PresidenteCALMETEC As String = "O Diretor-Presidente"
        Private Const msTituloCoordenadoraCRI As String = "Coordenadora de Recursos de Infrações"
        Private Const msTituloPresidenteCETRAN As String = "Presidente do CETRAN/RS"

        Private Const msNomeCoordenadorCadastroCondutores As String = "Roberto Exemplo"
        Private Const msTituloCoordenadorCadastroCondutores As String = "Coordenador do Cadastro de Condutores"

        Private Const msNomeCoordenadorCJAP As String = "Marcos Exemplo"

        Private Const msNomeContabilistaReciboDeAulas As String = "Fernando Exemplo"
        ''' <summary>
        ''' The registration prefix and number are one string, returned as is by
        ''' CRCContabilistaReciboDeAulas.
        ''' </summary>
        Private Const msCRCContabilistaReciboDeAulas As String = "CRC/RS - 00000"

        ''' <summary>
        ''' Only the number. msDescricaoTelefoneDisqueCALMETEC holds its own phone text, so the two
        ''' are edited independently.
        ''' </summary>
        Private Const msTelefoneDisqueCALMETEC As String = "0800.000-0000"

        ''' <summary>
        ''' msNomeEstado is also returned by RelatorioCabecalhoTitulo1, and msDescricaoCALMETEC by
        ''' RelatorioCabecalhoTitulo2. Editing either one therefore changes report headers as well.
        ''' </summary>
        Private Const msNomeSecretariaCALMETEC As String = "Secretaria da Administração e dos Recursos Humanos"
        Private Const msNomeEstado As String = "Estado do Rio Grande do Sul"
        Private Const msDescricaoCALMETEC As String = "Departamento Estadual de Trânsito"
        Private Const msDescricaoCETRAN As String = "Conselho Estadual de Trânsito do RS"

        ''' <summary>
        ''' The trailing space is part of the value and SiglaDETRANUF returns it untrimmed.
        ''' </summary>
        Private Const msSiglaDETRANUF As String = "CALMETEC / RS "

        Private Const msRelatorioCabecalhoTitulo1 As String = "Estado do Rio Grande do Sul"
        Private Const msRelatorioCabecalhoTitulo2 As String = "Departamento Estadual de Trânsito"
        Private Const msRelatorioCabecalhoTitulo3 As String = "CALMETEC/RS"
        ''' <summary>
        ''' Returned untrimmed by RelatorioCabecalhoTitulo4, trailing space included.
        ''' </summary>
        Private Const msRelatorioCabecalhoTitulo4 As String = "Conselho Estadual de Trânsito do RS - CETRAN/RS "

        ''' <summary>
        ''' RelatorioRodapeTexto returns this empty string, not Nothing. RelatorioUsarRodapeCALMETEC
        ''' is a separate flag and does not depend on this text.
        ''' </summary>
        Private Const msRelatorioRodapeTexto As String = ""
        Private Const msRelatorioUsarRodapeCALMETEC As Boolean = True

        Private Const msEnderecoCALMETEC As String = "Rua Exemplo, 100 - 6º Andar - Porto Alegre/RS CEP 00000-000"
        ''' <summary>
        ''' EnderecoCALMETEC and EnderecoJARIDETRAN read separate constants that hold the same text,
        ''' so changing one does not change the other.
        ''' </summary>
        Private Const msEnderecoJARIDETRAN As String = "Rua Exemplo, 100 - 6º Andar - Porto Alegre/RS CEP 00000-000"

        ''' <summary>
        ''' The run of spaces between the two parts is part of the value.
        ''' DescricaoTelefoneDisqueCALMETEC returns it unchanged, so any spacing change must be made
        ''' here.
        ''' </summary>
        Private Const msDescricaoTelefoneDisqueCALMETEC As String = "Disque-Calmetec: 0800.000-0001                                 www.transito.example"

        ''' <summary>
        ''' Each address is one line of text, city and postal code included, with no separate fields
        ''' to format.
        ''' </summary>
        Private Const msEnderecoJARIPOA As String = "Rua Modelo, 200 - Porto Alegre/RS CEP 00000-001"
        Private Const msEnderecoCETRAN As String = "Av. Exemplo, 300 - Anexo - Porto Alegre/RS CEP 00000-002"
        Private Const msEndereco3 As String = ""
        Private Const msEndereco4 As String = ""

        ''' <summary>
        ''' Exposed by NomeCoordenadorCCSC and TituloCoordenadorCCSC, which sit near the end of the
        ''' class rather than with the other names.
        ''' </summary>
        Private Const msNomeCoordenadorCCSC As String = "Eduardo Exemplo"
        Private Const msTituloCoordenadorCCSC As String = "CCSC - Coordenadoria de Cassação e Suspensão de Condutores"

        ''' <summary>
        ''' A Shared field, so one ImagensParametros object is created for the type before the field
        ''' is first used. Every image property below reads one of its PictureBox members.
        ''' </summary>
        Private Shared moImagens As New ImagensParametros


        ''' <summary>
        ''' Returns the compiled-in constant, so the value changes only with a rebuild.
        ''' </summary>
        Public Shared ReadOnly Property Versao() As Int16
            Get
                Return msVersao
            End Get
        End Property

        Public Shared ReadOnly Property UFCalmetec() As String
            Get
                Return msUFCalmetec
            End Get
        End Property

        Public Shared ReadOnly Property DescricaoUFDETRAN() As String
            Get
                Return msDescricaoUFDETRAN
            End Get
        End Property

        Public Shared ReadOnly Property MunicipioCALMETEC() As String
            Get
                Return msMunicipioCALMETEC
            End Get
        End Property

        Public Shared ReadOnly Property SiglaEmpresaPD() As String
            Get
                Return msSiglaEmpresaPD
            End Get
        End Property

        Public Shared ReadOnly Property DescricaoEmpresaPD() As String
            Get
                Return msDescricaoEmpresaPD
            End Get
        End Property

        Public Shared ReadOnly Property SiglaEmpresaExaminadora() As String
            Get
                Return msSiglaEmpresaExaminadora
            End Get
        End Property

        Public Shared ReadOnly Property DescricaoEmpresaExaminadora() As String
            Get
                Return msDescricaoEmpresaExaminadora
            End Get
        End Property

        ''' <summary>
        ''' This and the following name and title properties each return their matching constant
        ''' with no formatting. Callers add any line breaks or prefixes themselves.
        ''' </summary>
        Public Shared ReadOnly Property NomePresidenteCALMETEC() As String
            Get
                Return msNomePresidenteCALMETEC

            End Get
        End Property

        Public Shared ReadOnly Property NomeCoordenadoraCRI() As String
            Get
                Return msNomeCoordenadoraCRI

            End Get
        End Property

        Public Shared ReadOnly Property NomePresidenteCETRAN() As String
            Get
                Return msNomePresidenteCETRAN

            End Get
        End Property

        Public Shared ReadOnly Property NomePresidenteJARIDETRAN() As String
            Get
                Return msNomePresidenteJARIDETRAN

            End Get
        End Property

        Public Shared ReadOnly Property TituloPresidenteCALMETEC() As String
            Get
                Return msTituloPresidenteCALMETEC

            End Get
        End Property

        Public Shared ReadOnly Property TituloPresidenteJARIDETRAN() As String
            Get
                Return msTituloPresidenteJARIDETRAN

            End Get
        End Property

        Public Shared ReadOnly Property Titulo2PresidenteCALMETEC() As String
            Get
                Return msTitulo2PresidenteCALMETEC

            End Get
        End Property

        Public Shared ReadOnly Property TituloCoordenadoraCRI() As String
            Get
                Return msTituloCoordenadoraCRI

            End Get
        End Property

        Public Shared ReadOnly Property NomeCoordenadorCadastroCondutores() As String
            Get
                Return msNomeCoordenadorCadastroCondutores

            End Get
        End Property

        Public Shared ReadOnly Property TituloCoordenadorCadastroCondutores() As String
            Get
                Return msTituloCoordenadorCadastroCondutores

            End Get
        End Property

        Public Shared ReadOnly Property NomeCoordenadorCJAP() As String
            Get
                Return msNomeCoordenadorCJAP

            End Get
        End Property

        Public Shared ReadOnly Property NomeContabilistaReciboDeAulas() As String
            Get
                Return msNomeContabilistaReciboDeAulas

            End Get
        End Property

        Public Shared ReadOnly Property CRCContabilistaReciboDeAulas() As String
            Get
                Return msCRCContabilistaReciboDeAulas

            End Get
        End Property

        Public Shared ReadOnly Property TelefoneDisqueCALMETEC() As String
            Get
                Return msTelefoneDisqueCALMETEC

            End Get
        End Property

        Public Shared ReadOnly Property NomeSecretariaCALMETEC() As String
            Get
                Return msNomeSecretariaCALMETEC

            End Get
        End Property


        ''' <summary>
        ''' Same text that RelatorioCabecalhoTitulo1 returns, because both read msNomeEstado.
        ''' </summary>
        Public Shared ReadOnly Property NomeEstado() As String
            Get
                Return msNomeEstado

            End Get
        End Property

        Public Shared ReadOnly Property DescricaoCETRAN() As String
            Get
                Return msDescricaoCETRAN

            End Get
        End Property

        Public Shared ReadOnly Property DescricaoCALMETEC() As String
            Get
                Return msDescricaoCALMETEC

            End Get
        End Property

        Public Shared ReadOnly Property SiglaDETRANUF() As String
            Get
                Return msSiglaDETRANUF

            End Get
        End Property

        Public Shared ReadOnly Property EnderecoJARIPOA() As String
            Get
                Return msEnderecoJARIPOA

            End Get
        End Property

        Public Shared ReadOnly Property EnderecoCETRAN() As String
            Get
                Return msEnderecoCETRAN

            End Get
        End Property

        Public Shared ReadOnly Property RelatorioCabecalhoTitulo1() As String
            Get
                Return msNomeEstado

            End Get
        End Property

        Public Shared ReadOnly Property RelatorioCabecalhoTitulo2() As String
            Get
                ' This reads msDescricaoCALMETEC, not msRelatorioCabecalhoTitulo2, so this header
                ' line follows DescricaoCALMETEC.
                Return msDescricaoCALMETEC

            End Get
        End Property


        Public Shared ReadOnly Property RelatorioCabecalhoTitulo3() As String
            Get
                Return msRelatorioCabecalhoTitulo3

            End Get
        End Property

        Public Shared ReadOnly Property RelatorioCabecalhoTitulo4() As String
            Get
                Return msRelatorioCabecalhoTitulo4

            End Get
        End Property

        Public Shared ReadOnly Property RelatorioRodapeTexto() As String
            Get
                Return msRelatorioRodapeTexto

            End Get
        End Property

        ''' <summary>
        ''' A compile-time True. Whether a footer is drawn is decided by the caller reading this
        ''' flag.
        ''' </summary>
        Public Shared ReadOnly Property RelatorioUsarRodapeCALMETEC() As Boolean
            Get
                Return msRelatorioUsarRodapeCALMETEC

            End Get
        End Property

        Public Shared ReadOnly Property EnderecoCALMETEC() As String
            Get
                Return msEnderecoCALMETEC

            End Get
        End Property

        Public Shared ReadOnly Property EnderecoJARIDETRAN() As String
            Get
                Return msEnderecoJARIDETRAN

            End Get
        End Property

        ''' <summary>
        ''' Returned with its internal spacing intact.
        ''' </summary>
        Public Shared ReadOnly Property DescricaoTelefoneDisqueCALMETEC() As String
            Get
                Return msDescricaoTelefoneDisqueCALMETEC

            End Get
        End Property

        ''' <summary>
        ''' EnderecoLinha3 and EnderecoLinha4 return msEndereco3 and msEndereco4 unchanged.
        ''' </summary>
        Public Shared ReadOnly Property EnderecoLinha3() As String
            Get
                Return msEndereco3

            End Get
        End Property

        Public Shared ReadOnly Property EnderecoLinha4() As String
            Get
                Return msEndereco4

            End Get
        End Property

        ''' <summary>
        ''' Each call encodes the picture again and returns a new array. A caller that needs the
        ''' image several times can keep the array instead of calling again.
        ''' </summary>
        Public Shared ReadOnly Property ImagemBrasaoEstadoColorida() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemBrasaoEstadoColorida)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemBrasaoEstadoPretoBrancoPintado() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemBrasaoEstadoPretoBrancoPintado)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemBrasaoEstadoPretoBrancoVazado() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemBrasaoEstadoPretoBrancoVasado)
            End Get
        End Property

        ''' <summary>
        ''' The national emblem follows the same path as the state ones: PictureBox in moImagens,
        ''' then BMP bytes.
        ''' </summary>
        Public Shared ReadOnly Property ImagemBrasaoPais() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemBrasaoPais)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemBrasaoEstadoBorrado1() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemBrasaoEstadoBorrado1)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemBrasaoEstadoBorrado2() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemBrasaoEstadoBorrado2)
            End Get
        End Property

        ''' <summary>
        ''' Signature pictures live in moImagens, not in the name constants. Replacing a signer
        ''' means updating the picture as well as the name constant.
        ''' </summary>
        Public Shared ReadOnly Property ImagemAssinaturaPresidenteCALMETEC() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemAssinaturaPresidenteCALMETEC)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemAssinaturaPresidenteJARIDETRAN() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemAssinaturaPresidenteJARIDETRAN)
            End Get
        End Property

        ''' <summary>
        ''' Logos follow the same conversion as the emblems, so their bytes are BMP whatever format
        ''' they were loaded from.
        ''' </summary>
        Public Shared ReadOnly Property ImagemLogotipoCALMETEC() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemLogotipoCalmetec)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemLogotipoBrasaoGIDHabEdital() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemLogotipoBrasaoGIDHabEdital)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemLogotipoCETRAN() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemLogotipoCetran)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemAssinaturaPresidenteCETRAN() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemAssinaturaPresidenteCETRAN)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemAssinaturaContabilistaRecEletAulas() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemAssinaturaContabilistaRecEletAulas)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemLogotipoDENATRAN() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemLogotipoDenatran)
            End Get
        End Property

        Public Shared ReadOnly Property ImagemLogotipoPREFPOA() As Byte()
            Get
                Return RetornaImagemByte(moImagens.picImagemLogotipoPrefPoa)
            End Get
        End Property

        Public Shared ReadOnly Property NomeCoordenadorCCSC() As String
            Get
                Return msNomeCoordenadorCCSC

            End Get
        End Property

        Public Shared ReadOnly Property TituloCoordenadorCCSC() As String
            Get
                Return msTituloCoordenadorCCSC

            End Get
        End Property

        ''' <summary>
        ''' Pairs with NomePresidenteCETRAN for a signature block.
        ''' </summary>
        Public Shared ReadOnly Property TituloPresidenteCETRAN() As String
            Get
                Return msTituloPresidenteCETRAN

            End Get
        End Property

        ''' <summary>
        ''' Saves the PictureBox's current Image into a MemoryStream as BMP and returns the written
        ''' bytes. If the PictureBox or its Image is Nothing, or saving fails, the exception is
        ''' caught and rethrown as a plain Exception. That exception carries the same message and
        ''' has the original as InnerException, so callers can only tell the cause apart through
        ''' InnerException.
        ''' </summary>
        Private Shared Function RetornaImagemByte(ByRef picBox As PictureBox) As Byte()
            Try

                Dim oMemory As New IO.MemoryStream()
                ' BMP is forced regardless of the image's source format, so every image property
                ' hands back the same format.
                picBox.Image.Save(oMemory, Drawing.Imaging.ImageFormat.Bmp)
                ' ToArray copies the whole written content whatever the stream's position, so the
                ' position left by Save does not matter.
                Return oMemory.ToArray()

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

    End Class

End Namespace
