' Loads per-installation parameters for the running module from the server into the instance
' properties, then rewrites a local table of fixed images. The constructor works out which of
' three systems is running from the executable name, builds a version string, and refuses to go on
' unless the user is logged on. It then calls BuscaParametrosServidor, which sends one transaction
' and copies the reply fields into properties, and AtualizaFigurasBD, which rewrites the image
' table. The database handler is a shared, lazily created object reused by every instance and
' discarded when the server raises Logoff, so the next access rebuilds it. getRecordSetFiguras
' lets callers query that same local database afterwards.
Imports NorteNix.Servidor
Imports Teltalix.Infra.Servico.Cliente.Cobol
Imports Teltalix.Infra.Servico.Cliente

Namespace Util.Credenciamento
Partial Public Class Parametros

    ''' <summary>
    ''' Objeto de tratamento do banco de dados
    ''' </summary>
    ''' <remarks></remarks>
    Private Shared moTrataBD As MDI.GDD.ManutBD = Nothing
    ''' <summary>
    ''' Declared WithEvents, so assigning it in getTrataBD attaches moEventosServidor_Logoff to
    ''' whatever object is assigned; being Shared, one subscription serves every instance.
    ''' </summary>
    Private Shared WithEvents moEventosServidor As EventosServidor


    ''' <summary>
    ''' Set in the constructor and read in BuscaParametrosServidor to decide which version field of
    ''' the request carries msVerGID.
    ''' </summary>
    Private Enum SistemasGID
        Credenciados
        Habilitacao
        Cursos
    End Enum


    ''' <summary>
    ''' The order matters: origin and version must be known before BuscaParametrosServidor fills the
    ''' request, and the image table is rewritten only after the server reply succeeded. An unknown
    ''' executable or a missing logon throws, so no half-loaded instance reaches the caller.
    ''' </summary>
    Friend Sub New()

        Dim bLogado As Boolean = False
        Dim iMaj, iMin, iEst As Integer

        ' Only the part before the first dot is kept, so "prpdet2.exe" becomes "PRPDET2";
        ' upper-casing makes the match below independent of how the file name is written.
        Dim sId As String = getPRP.Modulo.EXEName.ToUpper()
        If InStr(sId, ".") > 0 Then
            sId = sId.Split("."c)(0)
        End If

        ' Each Case is a string range, so the bare prefix and the prefix followed by digits or
        ' uppercase letters match; for example "PRPDET2" sorts between "PRPDET" and "PRPDETzzz"
        ' and selects Credenciados. Any other name throws.
        Select Case sId
            Case "PRPDET" To "PRPDETzzz"
                miOrigem = SistemasGID.Credenciados
            Case "PRPHAB" To "PRPHABzzz"
                miOrigem = SistemasGID.Habilitacao
            Case "PRPCUR" To "PRPCURzzz"
                miOrigem = SistemasGID.Cursos
            Case Else
                Throw New System.Exception("Sistema " & sId & " não previsto para o objeto Util.Credenciamento.FunSoldaren.Parametros")
        End Select

        ' Minor is padded to two digits and revision to four, so Major 3, Minor 7, Revision 12
        ' yields "3.07.0012"; this text is what BuscaParametrosServidor sends as the module
        ' version.
        iMaj = getPRP.Modulo.Major : iMin = getPRP.Modulo.Minor : iEst = getPRP.Modulo.Revision()
        msVerGID = iMaj & "." & Format(iMin, "00") & "." & Format(iEst, "0000")

        'Atenção: 
        '   Esta rotina só pode ser executada com o logon do MTM feito        
        If getMTM IsNot Nothing AndAlso getMTM.Logado Then bLogado = True
        ' The server request is filled with logon data read from getMTM (client codes and
        ' version), so both loading steps run only when a logged-on session exists.
        If bLogado Then
            BuscaParametrosServidor()
            AtualizaFigurasBD()
        Else
            Throw New System.Exception("Util.Credenciamento.FunSoldaren.Parametros só pode ser carregada com o sistema logado!")
        End If

    End Sub

    ''' <summary>
    ''' Objeto de tratamento das bases de dado
    ''' </summary>
    ''' <value>Objeto do tipo <c>ManutBD</c></value>
    ''' <returns>Objeto do tipo <c>ManutBD</c></returns>
    ''' <remarks></remarks>
    Private Shared Function getTrataBD() As MDI.GDD.ManutBD

        ' Created once and shared. In design mode nothing is created and Nothing is returned.
        ' After Logoff clears the field, the next call builds a new handler and reloads all
        ' tables.
        If moTrataBD Is Nothing AndAlso Not DesignMode() Then
            moTrataBD = New MDI.GDD.ManutBD("GPR", 1, True)
            moTrataBD.AtualizaTodasTabelas()
            ' Assigning the WithEvents field subscribes moEventosServidor_Logoff, which is what
            ' later resets moTrataBD.
            moEventosServidor = getObjetoEventos()
        End If

        Return moTrataBD

    End Function

    ''' <summary>
    ''' Fills the outgoing area (Cout) of one transaction with version, client and machine
    ''' identifiers, sends it, and copies the incoming area (Cin) into this instance's properties.
    ''' It throws if the send fails. A message returned by the server is shown before the fields are
    ''' read.
    ''' </summary>
    Private Sub BuscaParametrosServidor()

        Dim oCh011 As Transacoes.CTH011
        Dim iVersParamH011 As Int16
        Dim sDiscoSerial As String
        Dim iVolume As Integer
        Dim oMObj As System.Management.ManagementObject
        Dim sArq As String

        Try

            oCh011 = New Transacoes.CTH011
            ' A non-zero value here is sent as the machine identifier; otherwise the volume serial
            ' of drive C is read below.
            sDiscoSerial = Paths.getNroMicroGVP()

            '-- Preenchimento do transacianal com parâmetros provenientes do servidor
            oCh011.Cout.Item("E99_VERSAO_GIDMTM").Valor = getMTM.MtmVersao

            '-- Novo - 23/03/2011
            oCh011.Cout.Item("E99_VERSAO_SOLDAREN").Valor = ""
            ' All version fields start blank and only the one matching miOrigem receives msVerGID,
            ' so the request shows which system is calling; E99_VERSAO_VEI is always left blank
            ' here.
            oCh011.Cout.Item("E99_VERSAO_GID").Valor = ""
            oCh011.Cout.Item("E99_VERSAO_AGE").Valor = ""
            oCh011.Cout.Item("E99_VERSAO_VEI").Valor = ""
            Select Case miOrigem
                Case Parametros.SistemasGID.Credenciados
                    oCh011.Cout.Item("E99_VERSAO_SOLDAREN").Valor = Trim(msVerGID)
                Case Parametros.SistemasGID.Habilitacao
                    oCh011.Cout.Item("E99_VERSAO_GID").Valor = Trim(msVerGID)
                Case Parametros.SistemasGID.Cursos
                    oCh011.Cout.Item("E99_VERSAO_AGE").Valor = Trim(msVerGID)
            End Select
            '-- Novo - 23/03/2011

            oCh011.Cout.Item("E99_CREDENC").Valor = getMTM().Cliente
            oCh011.Cout.Item("E99_CRED_ORI").Valor = getMTM().ClienteMTM
            ' Sent as zero on every call.
            oCh011.Cout.Item("E99_NIU").Valor = 0

            '-- Tratamento do número de série do volume do driver C do equipamento cliente
            If Val(Trim(sDiscoSerial)) = 0 Then
                ' Reads the drive C volume serial through WMI. The property is a hex string, so
                ' "1A2B3C4D" is prefixed with "&H" and converted to 439041101. Any failure in the
                ' lookup or the conversion sends 0 instead of aborting the load.
                Try
                    sArq = "C"
                    oMObj = New System.Management.ManagementObject("win32_logicaldisk.deviceid=""" & sArq & ":""")
                    oMObj.Get()
                    iVolume = Convert.ToInt32(CDec("&H" & oMObj("VolumeSerialNumber").ToString))
                Catch ex As Exception
                    iVolume = 0
                End Try

                oCh011.Cout.Item("E99_MICRO").Valor = iVolume
            Else
                ' The stored identifier is sent as text, while the WMI branch sends an Integer.
                oCh011.Cout.Item("E99_MICRO").Valor = sDiscoSerial
            End If

            ''//
            ''// FAZER A TRANSACAO PARA OBTER OS DADOS DO CABEÇALHO
            ''//

            msNomeResponsavel = ""
            ' The responsible-person fields are blanked before the request and refilled only from
            ' a successful reply below.
            msCargoResponsavel = ""

            ' A False return means the transaction failed; the exception text carries the reply's
            ' ERRO field so the caller sees the server's reason.
            If Not EnviaTransacaoH90(Nothing, New VBant.TransacaoCobolVB6(oCh011), True) Then
                Throw New System.Exception("Falha no carregamento do objeto " & _
                                           "Util.Credenciamento.FunSoldaren.Parametros: " & oCh011.Cin("ERRO").ValTrim() _
                                          )
            End If

            ' A non-empty S99_EXIBE_MSG is shown to the user through Aviso before any field is
            ' copied, and loading then continues.
            If oCh011.Cin.Item("S99_EXIBE_MSG").ValTrim() <> "" Then
                Aviso(oCh011.Cin.Item("S99_EXIBE_MSG").ValTrim())
            End If

            With oCh011.Cin

                '-- Parâmetros gerados por H011 (classe Credenciamento.FuncoesCalmetec.Consultas)
                CodigoMunicipioCHC = .Item("S99_CODMUNIC").Valor
                CodigoLogradouroCHC = .Item("S99_CODLOGR").Valor
                NumeroCHC = .Item("S99_NRO").Valor
                ComplementoCHC = Trim(.Item("S99_COMPL").Valor)
                CepCHC = .Item("S99_CEP").Valor
                NomeResponsavel = Trim(.Item("S99_NOME_RESP").Valor)
                CargoResponsavel = Trim(.Item("S99_CARGO_RESP").Valor)
                ' Lesson prices are divided by 100 as they are copied, so a received 4550 becomes
                ' 45.5; the same scaling applies to every lesson value below.
                ValorAulaTeorica = .Item("S99_VLR_TEORICA").Valor / 100
                ValorAulaPratica = .Item("S99_VLR_PRATICA").Valor / 100
                ValorAulaPrat_A = .Item("S99_VLR_PRAT_A").Valor / 100
                ValorAulaPrat_B = .Item("S99_VLR_PRAT_B").Valor / 100
                ValorAulaPrat_C = .Item("S99_VLR_PRAT_C").Valor / 100
                ValorAulaPrat_D = .Item("S99_VLR_PRAT_D").Valor / 100
                ValorAulaPrat_E = .Item("S99_VLR_PRAT_E").Valor / 100
                VersaoParamH011 = .Item("S99_VERSAO_PARAM").Valor
                SAMDDataValidadeCNH = .Item("S99_SAMD_VALID_CNH").Valor

                Nome = Trim(.Item("S99_NOME").Valor)
                '-- Número do Documento de Identidade
                Dim iIndex As Short
                ' Reads up to ten identity documents using two-digit suffixes "_01" to "_10". The
                ' loop stops at the first empty document number, so later slots are not written
                ' and any entries after a gap are ignored.
                For iIndex = 1 To 10

                    If .Item("S99_DOC_IDENT_" & Format(iIndex, "00")).Valor = "" Then
                        Exit For
                    End If

                    ' Me(iIndex) goes through the default property DocIdentidade; the state,
                    ' professional type and both expiry fields of the same document are stored
                    ' under the same index.
                    Me(iIndex) = Trim(.Item("S99_DOC_IDENT_" & Format(iIndex, "00")).Valor)

                    '-- UF do Documento de Identidade
                    Me.UFDocIdent(iIndex) = .Item("S99_UF_DOC_IDENT_" & Format(iIndex, "00")).Valor

                    '-- Tipo de Profissional
                    Me.TipoProfissional(iIndex) = Trim(.Item("S99_TIPO_PROFIS_" & Format(iIndex, "00")).Valor)

                    '-- Versão do CSAMD do DOS (validade)
                    Me.SAMDVenc(iIndex) = .Item("S99_SAMD_VEN_" & Format(iIndex, "00")).Valor

                    '-- Versão do CSAMD do DOS (validade)
                    Me.SAMDVencGAD(iIndex) = .Item("S99_SAMD_VEN_GAD" & Format(iIndex, "00")).Valor

                Next iIndex
                '-- Classe Datailhe.Credenciamento.FunLib.FunCred.CheckVersaoSAMD

                '-- Razão do centro de formação de condutores
                Razao = .Item("S99_RAZAO").Valor

                '-- Parâmetros oriundos da criptografia
                Versao = .Item("S99_VERSAO").Valor
                Fone = .Item("S99_FONE").Valor
                VerTabTar = .Item("S99_VER_TAB_TAR").Valor
                SetorCreden = .Item("S99_SETOR_CREDEN").Valor

                '-- Importação do TAT, com comparação com a data local
                SAMDData = .Item("S99_SAMD").Valor

                '-- Importação do TAT, com comparação com o horário local
                Hora = .Item("S99_HORA").Valor

                '-- Importação do TAT, com comparação com o CGC
                CGC = .Item("S99_CGC").Valor

                '-- Importação do TAT, com comparação com o TE em vigor na tabela de recibos
                FoneAntigo = .Item("S99_FONE_ANTIGO").Valor

            End With

        Catch ex As Exception
            ' Rethrown with the same message and the original as inner exception, so callers still
            ' reach the underlying error and its stack.
            Throw New System.Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Recebe os RecordSets locais com o conteudo do SGBD do servidor
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AtualizaFigurasBD()

        ' Declared outside the Try so the Finally block can close it whether or not the inserts
        ' succeed.
        Dim orsFiguras As MDI.GDD.PRRecordSet = Nothing

        Try

            ' The whole table is cleared first, so a successful run leaves exactly the twelve rows
            ' written below. If an insert fails, the rows already added stay and the rest are
            ' missing until the next successful load.
            getTrataBD.AbrePRBanco.Execute("Delete from Figuras", 16)
            ' Opened over the emptied table only to append rows; getRecordSetFiguras later reads
            ' through the same shared handler.
            orsFiguras = getTrataBD.AbrePRBanco.OpenRecordSet("SELECT * FROM Figuras", 2, 128, &H3)

            With orsFiguras
                '-- Brasão colorido
                .AddNew()
                ' CodFig numbers the images 1 to 12 in the order written here, and each image's
                ' bytes are appended from the matching shared image property; changing a code
                ' changes which row a query by CodFig returns.
                .Item("CodFig").Value = 1
                .Item("Descricao").Value = "BrasaoRS - Colorido.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemBrasaoEstadoColorida)
                .Update()

                '-- Brasão pintado
                .AddNew()
                .Item("CodFig").Value = 2
                .Item("Descricao").Value = "BrasaoRS - PrBrPintado.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemBrasaoEstadoPretoBrancoPintado)
                .Update()

                '-- Brasão vazado ? 
                .AddNew()
                .Item("CodFig").Value = 3
                .Item("Descricao").Value = "BrasaoRS -PrBrSimples.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemBrasaoEstadoPretoBrancoVazado)
                .Update()

                '-- Brasão pais
                .AddNew()
                .Item("CodFig").Value = 4
                .Item("Descricao").Value = "BrasaoRepublica.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemBrasaoPais)
                .Update()

                '-- Brasão 1 borrado ?
                .AddNew()
                .Item("CodFig").Value = 5
                .Item("Descricao").Value = "BrasaoRS - Borrado.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemBrasaoEstadoBorrado1)
                .Update()

                '-- Brasão 2 borrado ?
                .AddNew()
                .Item("CodFig").Value = 6
                .Item("Descricao").Value = "BrasaoRS - Borrado2.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemBrasaoEstadoBorrado2)
                .Update()

                '-- Assinatura Diretor do Calmetec
                .AddNew()
                .Item("CodFig").Value = 7
                .Item("Descricao").Value = "Assinatura Diretor Calmetec"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemAssinaturaPresidenteCALMETEC)
                .Update()

                '-- Desenho do Logotipo de CALMETEC
                .AddNew()
                .Item("CodFig").Value = 8
                .Item("Descricao").Value = "Logotipo do Calmetec - Em defesa da vida - CalmetecLogo1.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemLogotipoCALMETEC)
                .Update()

                '-- Logotipo mais Brasão RS.
                .AddNew()
                .Item("CodFig").Value = 9
                .Item("Descricao").Value = "Logotipo mais Brasão - GIDHabEdital.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemLogotipoBrasaoGIDHabEdital)
                .Update()

                '-- Edital Concurso (Logotipo do Cetran)
                .AddNew()
                .Item("CodFig").Value = 10
                .Item("Descricao").Value = "Logotipo do Cetran - CetranLogo1.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemLogotipoCETRAN)
                .Update()

                '-- Habilitação. Assinatura do Contabilista para o Recibo Eletônico de Aulas
                .AddNew()
                .Item("CodFig").Value = 11
                .Item("Descricao").Value = _
                    "Assinatura do Contabilista Recibo Eletônico de Aulas - AssinaturaContabilistaRecEletAulas.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemAssinaturaContabilistaRecEletAulas)
                .Update()

                '-- Guia de Informação. Logotipo do DENATRAN 
                .AddNew()
                .Item("CodFig").Value = 12
                .Item("Descricao").Value = _
                    "Logotipo do Denatran - Denatran.bmp"
                .Item("Imagem").AppendChunk(NorteNix.Util.Parametros.ImagemLogotipoDENATRAN)
                .Update()

            End With

        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        Finally
            ' Runs on success and on failure, so the recordset is closed and the reference
            ' released even when an Update throws.
            If orsFiguras IsNot Nothing Then
                orsFiguras.CloseRSet()
                orsFiguras = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The CHC address fields below receive the S99_CODMUNIC to S99_CEP reply values in
    ''' BuscaParametrosServidor and can be overwritten by callers afterwards.
    ''' </summary>
    Public Property CodigoMunicipioCHC() As Double
        Get
            Return mdCodigoMunicipioCHC
        End Get
        Set(ByVal Value As Double)
            mdCodigoMunicipioCHC = Value
        End Set
    End Property

    Public Property CodigoLogradouroCHC() As Double
        Get
            Return mdCodigoLogradouroCHC
        End Get
        Set(ByVal Value As Double)
            mdCodigoLogradouroCHC = Value
        End Set
    End Property

    Public Property NumeroCHC() As String
        Get
            Return msNumeroCHC
        End Get
        Set(ByVal Value As String)
            msNumeroCHC = Value
        End Set
    End Property

    Public Property ComplementoCHC() As String
        Get
            Return msComplementoCHC
        End Get
        Set(ByVal Value As String)
            msComplementoCHC = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as Integer, so a reply value that cannot be converted to Integer makes the assignment
    ''' in BuscaParametrosServidor throw.
    ''' </summary>
    Public Property CepCHC() As Integer
        Get
            Return mlCepCHC
        End Get
        Set(ByVal Value As Integer)
            mlCepCHC = Value
        End Set
    End Property

    Public Property NomeResponsavel() As String
        Get
            Return msNomeResponsavel
        End Get
        Set(ByVal Value As String)
            msNomeResponsavel = Value
        End Set
    End Property
    Public Property CargoResponsavel() As String
        Get
            Return msCargoResponsavel
        End Get
        Set(ByVal Value As String)
            msCargoResponsavel = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds the price already divided by 100, in currency units rather than the scaled number the
    ''' reply carries.
    ''' </summary>
    Public Property ValorAulaTeorica() As Double
        Get
            Return mdValorAulaTeorica
        End Get
        Set(ByVal Value As Double)
            mdValorAulaTeorica = Value
        End Set
    End Property

    Public Property ValorAulaPratica() As Double
        Get
            Return mdValorAulaPratica
        End Get
        Set(ByVal Value As Double)
            mdValorAulaPratica = Value
        End Set
    End Property

    Public Property ValorAulaPrat_A() As Double
        Get
            Return mdValorAulaPrat_A
        End Get
        Set(ByVal Value As Double)
            mdValorAulaPrat_A = Value
        End Set
    End Property

    Public Property ValorAulaPrat_B() As Double
        Get
            Return mdValorAulaPrat_B
        End Get
        Set(ByVal Value As Double)
            mdValorAulaPrat_B = Value
        End Set
    End Property

    Public Property ValorAulaPrat_C() As Double
        Get
            Return mdValorAulaPrat_C
        End Get
        Set(ByVal Value As Double)
            mdValorAulaPrat_C = Value
        End Set
    End Property

    Public Property ValorAulaPrat_D() As Double
        Get
            Return mdValorAulaPrat_D
        End Get
        Set(ByVal Value As Double)
            mdValorAulaPrat_D = Value
        End Set
    End Property

    Public Property ValorAulaPrat_E() As Double
        Get
            Return mdValorAulaPrat_E
        End Get
        Set(ByVal Value As Double)
            mdValorAulaPrat_E = Value
        End Set
    End Property

    ''' <summary>
    ''' Int16, so the reply's parameter version must lie between -32768 and 32767 to be stored.
    ''' </summary>
    Public Property VersaoParamH011() As Int16
        Get
            Return miVersaoParamH011
        End Get
        Set(ByVal Value As Int16)
            miVersaoParamH011 = Value
        End Set
    End Property

    Public Property SAMDDataValidadeCNH() As String
        Get
            Return msDataValidadeCNH
        End Get
        Set(ByVal Value As String)
            msDataValidadeCNH = Value
        End Set
    End Property

    ''' <summary>
    ''' Default property, which is why BuscaParametrosServidor can write Me(iIndex). Indexes 1 to 10
    ''' are the ones filled there, and the same index addresses UFDocIdent, TipoProfissional,
    ''' SAMDVenc and SAMDVencGAD for one document.
    ''' </summary>
    Default Public Property DocIdentidade(ByVal iIndex As Int16) As String
        Get
            Return msDocIdentidade(iIndex)
        End Get
        Set(ByVal Value As String)
            msDocIdentidade(iIndex) = Value
        End Set
    End Property

    Public Property UFDocIdent(ByVal iIndex As Int16) As String
        Get
            Return msUFDocIdent(iIndex)
        End Get
        Set(ByVal Value As String)
            msUFDocIdent(iIndex) = Value
        End Set
    End Property

    Public Property TipoProfissional(ByVal iIndex As Int16) As String
        Get
            Return msTipoProfissional(iIndex)
        End Get
        Set(ByVal Value As String)
            msTipoProfissional(iIndex) = Value
        End Set
    End Property

    Public Property SAMDVenc(ByVal iIndex As Int16) As String
        Get
            Return msSAMDVenc(iIndex)
        End Get
        Set(ByVal Value As String)
            msSAMDVenc(iIndex) = Value
        End Set
    End Property

    Public Property SAMDVencGAD(ByVal iIndex As Int16) As String
        Get
            Return msSAMDVencGAD(iIndex)
        End Get
        Set(ByVal Value As String)
            msSAMDVencGAD(iIndex) = Value
        End Set
    End Property

    Public Property Nome() As String
        Get
            Return msNome
        End Get
        Set(ByVal Value As String)
            msNome = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds the reply's S99_SAMD field unchanged, as text; no date parsing is done here.
    ''' </summary>
    Public Property SAMDData() As String
        Get
            Return Me.msSAMDData
        End Get
        Set(ByVal value As String)
            msSAMDData = value
        End Set
    End Property

    Public Property Razao() As String
        Get
            Return msRazao
        End Get
        Set(ByVal Value As String)
            msRazao = Value
        End Set
    End Property

    Public Property Versao() As String
        Get
            Return msVersao
        End Get
        Set(ByVal Value As String)
            msVersao = Value
        End Set
    End Property

    Public Property Fone() As String
        Get
            Return msFone
        End Get
        Set(ByVal Value As String)
            msFone = Value
        End Set
    End Property

    Public Property VerTabTar() As String
        Get
            Return msVerTabTar
        End Get
        Set(ByVal Value As String)
            msVerTabTar = Value
        End Set
    End Property

    Public Property SetorCreden() As String
        Get
            Return msSetorCreden
        End Get
        Set(ByVal Value As String)
            msSetorCreden = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept as the raw text of S99_HORA, like CGC and FoneAntigo below; any comparison with local
    ''' values happens outside this code.
    ''' </summary>
    Public Property Hora() As String
        Get
            Return msHora
        End Get
        Set(ByVal Value As String)
            msHora = Value
        End Set
    End Property

    Public Property CGC() As String
        Get
            Return msCGC
        End Get
        Set(ByVal Value As String)
            msCGC = Value
        End Set
    End Property

    Public Property FoneAntigo() As String
        Get
            Return msFoneAntigo
        End Get
        Set(ByVal Value As String)
            msFoneAntigo = Value
        End Set
    End Property

    ''' <summary>
    ''' Runs the caller's SQL against the shared local database. It first creates and loads the
    ''' handler if that was never built or was cleared on Logoff. Errors are rewrapped with the
    ''' original as inner exception.
    ''' </summary>
    Public Function getRecordSetFiguras(ByVal sSQL As String) As MDI.GDD.PRRecordSet
        Try
            Return getTrataBD().AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Evento em que a estrutura de declaração dos RecordSets são limpos da memória
    ''' </summary>    
    ''' <remarks></remarks>
    Private Shared Sub moEventosServidor_Logoff() Handles moEventosServidor.Logoff

        ' Dropping the shared handler makes getTrataBD create a new one and reload all tables on
        ' its next call; parameters already loaded into existing instances are untouched.
        moTrataBD = Nothing

    End Sub

End Class
End Namespace
