Imports System.ServiceModel.Dispatcher
Imports System.ComponentModel
Imports SELTETOR.CdvComponenteSoapWS

''' <summary>
''' Código dos Módulos do Cidadão Sem Papel
''' </summary>
''' <remarks></remarks>
Public Enum moduloVpdEnum
    ''' <summary>
    ''' Documento de origem tipo NF
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Documento de origem tipo NF")> ORIGEM_NF = 901
    ''' <summary>
    ''' Documento de origem sucata
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Comprovante de origem de sucata")> ORIGEM_SUCATA = 902
    ''' <summary>
    ''' Documento de origem sucata estrangeira
    ''' </summary>
    ''' <remarks></remarks>
    <Description("Comprovante de origem de sucata estrangeira")> ORIGEM_ESTRANGEIRA = 903
    <Description("Documento de origem tipo NF")> NotaFiscal = ORIGEM_NF
    <Description("Documento de origem tipo NF")> notaFiscalOrigem = ORIGEM_NF
    <Description("Documento de origem tipo NF")> DependenciaValoresPadrao = ORIGEM_NF
    <Description("Comprovante de origem de sucata")> Sucata = ORIGEM_SUCATA
    <Description("Comprovante de origem de sucata")> notaFiscalImagemSucata = ORIGEM_SUCATA
    <Description("Comprovante de origem de sucata")> DependenciaValoresPadraoSucata = ORIGEM_SUCATA
    <Description("Comprovante de origem de sucata estrangeira")> NotaFiscalEstrangeira = ORIGEM_ESTRANGEIRA
    <Description("Comprovante de origem de sucata estrangeira")> notaFiscalImagemEstrangeiro = ORIGEM_ESTRANGEIRA
    <Description("Comprovante de origem de sucata estrangeira")> DependenciaValoresPadraoItem = ORIGEM_ESTRANGEIRA
End Enum
