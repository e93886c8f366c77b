Namespace Util.Veiculos.ED

    ''' <summary>
    ''' The list is never empty after construction or Clear: it always holds at least one record,
    ''' and index 0 is selected.
    ''' </summary>
    Friend Class ListaVeiculoED
        Inherits System.Collections.Generic.List(Of VeiculoED)
        ''' <summary>
        ''' A value of -1 means nothing is selected. The constructor replaces it with 0 by calling
        ''' Clear.
        ''' </summary>
        Private miSelIndex As Integer = -1
        Public ListaParcial As Boolean = False

        Public Sub New()
            ' This calls the overloaded Clear below, not List.Clear. A new list therefore starts
            ' with one blank record selected, so getSelecionado on a new list returns that record
            ' rather than Nothing.
            Me.Clear()
        End Sub


        Public Function getSelecionado() As VeiculoED
            ' Only a negative index gives Nothing. Any other index is passed to Item, which throws
            ' if it is not below Count.
            If miSelIndex < 0 Then
                getSelecionado = Nothing
            Else
                getSelecionado = Item(miSelIndex)
            End If
        End Function


        Public Sub Seleciona(ByVal index As Integer)

            ' Only the upper bound is checked. A negative index is accepted and stored, and
            ' getSelecionado then returns Nothing. An index equal to or above Count throws.
            If index < Me.Count Then
                miSelIndex = index
            Else
                Throw New Exception("Índice fora do limite da lista de veiculos!")
            End If

        End Sub

        Public Overloads Sub Clear()
            MyBase.Clear()
            ' The record must be added before Seleciona(0). On an empty list Count is 0, so
            ' Seleciona(0) would throw.
            Me.Add(New VeiculoED)
            Seleciona(0)
            ' After Clear the list is back to its single blank record, so it is not marked as
            ' partial.
            ListaParcial = False
        End Sub

    End Class

    ''' <summary>
    ''' This class only holds fields and has no logic, so a new instance keeps every field at its
    ''' default: Nothing, 0 or False. The numeric codes then read as real values. For example,
    ''' CodCategoria 0 means Oficial, CodProcedencia 0 means Nacional, and CodCombustivel 0 means
    ''' Não Informado.
    ''' </summary>
    Public Class VeiculoED

        Public Aviso As String
        'Indica se único veículo está algum registro do BIN
        Public IndConsBIN As Short
        'Descrição específica da condição do veículo (se ele foi dado como furtado/roubado)
        'S: sim
        'N: não
        Public IndFurtado As Boolean
        Public IndRestricaoAdministrativa As Boolean
        Public IndRestricaoJudicial As Boolean
        Public IndPlacaEspecial As Boolean
        'Indica a unidade da Federação de registro do veículo junto ao SNT.
        Public UFplaca As String
        'PIC Placa de identificação do veículo.
        Public Placa As String
        'Placa ou parte numérica da PIC de identificação
        Public PlacaEmNumeros As String
        'CHA Chassi ou código alfanumérico nele atribuído
        Public Chassi As String
        'REN Registro Nacional de Veículos Automotores
        Public RENAVAM As String
        ' Códigos e descrições da situação do veículo
        ' 'R': Registrado , 'B': Baixado, 'N': Inexistente, 'I': IMPORTADO, 'T': IMPORTADO LIBERADO, 'L': LIBERADO DPRF
        Public CodSitVeic As Short
        'MOT Número de identificação do motor
        Public Motor As String
        'Munic do Emplac
        Public CodMunicEmplac As Integer
        'Codigo e Descrição do tipo do veículo
        '01 - Motocicleta
        '02 - Autoniveito de 2 rodas
        '14 - Trator de Esteira
        '32 - Triciclo
        '35 - Motoneta
        '42 - Ciclomotor
        '53 - Microonibus
        '98 - Reboque ou Semi-reboque, incluindo Trailer
        Public CodTipo As Short
        'Código da marca do veículo, conforme lista complementar disponibilizada pelo departamento.
        Public CodMarca As Integer
        'Codigo e Descrição da especie
        '01 - Passageiro
        '02 - Carga
        '03 - Misto
        '04 - Competição
        '06 - Tração
        '07 - Especial
        Public CodEspecie As Short
        'Código e Descrição da carroceria
        'Tipo da carroceria do veículo.
        '01 - Veículos equipados com sistema para elevação e/ou nivelamento da cabina e carroceria
        '02 - Carroceria aberta
        '03 - Cabina dupla
        '05 - Cabina Leito
        '07 - Cabina Suplementar
        '09 - Cabina
        '11 - Furgonária
        '13 - Duas ou mais portas laterais
        '16 - Aberto (admite-se até 02(dois) assentos)
        '18 - Carroceria baú
        '19 - Com porta r abica classificação (neste caso utilizar a nomenclatura específica)
        '20 - Carroceria Frigorífica
        '21 - Capota removível (sem colunas centrais)
        '22 - Capota fixa (com colunas centrais) com até 02(dois) assentos
        '23 - Furgão
        '24 - Sedan
        '25 - Tipo Hatchback, permitindo o acesso à área de carga exclusivamente pelas portas
        '26 - Tipo Hatchback, não permitindo o acesso apenas pelas portas
        '27 - Tipo Station Wagon, permitindo o acesso à área de carga exclusivamente pelas portas
        '28 - Tipo Station Wagon, não permitindo o acesso à área de carga apenas pelas portas
        '29 - Sem carroceria
        '30 - Em construção
        '31 - Furgão Frigorífico
        '32 - Furgão Leito
        '33 - Carroceria baú Frigorífica
        '99 - Outros
        Public CodCarroceria As Short
        'Código e Descrição da cor
        '01 - Amarelo
        '02 - Azul
        '03 - Branco
        '05 - Cinza
        '06 - Verde
        '07 - Vermelho
        '08 - Preto
        Public CodCor As Short
        'Código e Descrição do combustivel
        '0 - Não Informado
        '1 - Álcool
        '2 - Gasolina
        '3 - Diesel
        '4 - Álcool e Gasolina
        '5 - Gás metano (GNV ou GNL)
        '6 - Álcool e Gás metano (GNV ou GNL)
        '7 - Gasolina e Gás metano (GNV ou GNL)
        '8 - Diesel e Gás metano (GNV ou GNL)
        '9 - Elétrica
        '10 - Gasolina e elétrica
        '11 - Diesel e Elétrica
        '12 - Etanol e Elétrica
        '13 - Gasolina e Etanol
        '14 - Diesel e Gasolina (11/08/2017)
        '99 - OUTROS
        Public CodCombustivel As Short
        'Procedência
        '0-Nacional
        '1-Estrangeira
        '2-Não informado
        Public CodProcedencia As Short
        'Código e Descrição da categoria do veículo
        '0 - Oficial
        '1 - Aluger
        '2 - Representacao
        '3 - Particular
        '4 - Aprendizagem
        Public CodCategoria As Short
        'Campos Condicionados pelo Tipo do Veículo (Occurs)
        'AnoFabricacao
        Public AnoFabricacao As Short
        'AnoModelo
        Public AnoModelo As Short
        'Potencia
        Public Potencia As String
        'Cilindradas
        Public Cilindradas As Short
        'CMT	NUM
        Public CMT As String
        'PBT	NUM	Peso Bruto Total – Carro manobra de reboque, conforme resolução 411/2012 do CONTRAN.
        Public PBT As String
        'Capacidade máxima de carga, específica de caminhões, caminhões-trator, reboques e semirreboques.
        Public CapCarga As String
        'Lotação, ou capacidade máxima de passageiros.
        Public Lotacao As String
        'SAMD	DAT	Data da última atualização da ficha de veículo na SAMD.
        Public SAMDultAtualizacao As String
        'Ficha cadastros do condutor
        'Indica se o proprietário é uma pessoa física ou jurídica.
        '1 = Física
        '2 = Jurídica
        Public PropFisJur As Short
        'PROP CPF/CNPJ
        Public PropCPFCNPJ As String
        'Propnome
        Public PropNome As String
        'PROPENDERECO
        Public PropEndereco As String
        'PROPMUNICIPIO
        Public PropMunicipio As String
        'PROP ENDERECO MUNIC
        Public PropCodMunicipio As Integer
        'CEP
        Public PropCEP As String
        'UF CADASTRO COND
        Public PropUF As String
        'Justificativa e Observação da Transferência
        'JUL TRANSF BIN
        Public JulTransBin As String
        'COD. TRANSF BIN
        Public CodTransBin As String
        'NUM. TRANSF BIN
        Public SeqTransBin As String

        Public Pointer As Integer

        Public PlacaQuente As String

        Public PropTipoIdent As Byte

        Public PropNroIdent As String

        Public PropOrgaoIdent As String

        Public PropUfIdent As String

        Public DescrMarca As String

        Public DescrProcedencia As String

        Public DescrEspecie As String

        Public DescrTipo As String

        Public DescrCarroceria As String

        Public DescrCor As String

        Public DescrCombustivel As String

        Public DescrCategoria As String

        Public DescrSitVeiculo As String

        Public DescrMunicEmplac As String

        ''' <summary>
        ''' Nothing shown here sets this field. The blank record added by ListaVeiculoED.Clear
        ''' therefore keeps it False.
        ''' </summary>
        Public VeiculoCadastrado As Boolean
    End Class

End Namespace
