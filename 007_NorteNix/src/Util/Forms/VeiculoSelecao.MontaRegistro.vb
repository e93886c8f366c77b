' Copies the fields of a vehicle query reply (CTVeiSel) into the vehicle list moVeiculos, choosing
' the layout by the reply's TIPO-SAIDA value. Types 1 and 3 fill the list's selected vehicle with
' one full record, adding unit-formatted measures and descriptions looked up from codes. Type 2
' appends one summary VeiculoED per occurrence. Any other type raises an error built from the
' reply's warning text or from the type itself, and every failure leaves as a new Exception that
' wraps the original.
Imports NorteNix.Util.Veiculos
Imports NorteNix.Util.Veiculos.ED
Imports NorteNix.Util.Enderecos
Imports Teltalix.Infra.Servico.Cliente
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic

Namespace Util.Forms
Partial Class VeiculoSelecao
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Single-record fields are read with ValTrim, while the repeated occurrences of type 2 are
    ''' read by index with Valor(1, i).
    ''' </summary>
    Private Sub MontaRegistro(ByRef oVeiSel As CTVeiSel)
        Dim oVeiculo As VeiculoED


        Try
            ' Types 1 and 3 share one branch and differ only in IndPlacaEspecial.
            Select Case oVeiSel.Cin("TIPO-SAIDA").ValTrim
                Case 1, 3
                    With moVeiculos.getSelecionado
                        .IndConsBIN = oVeiSel.Campos.Item("IND-CONS-BIN").ValTrim
                        ' Each Ind flag is True when the field's value is greater than zero, so 1
                        ' gives True and 0 gives False.
                        .IndFurtado = oVeiSel.Campos.Item("IND-FURTO").ValTrim > 0
                        .IndRestricaoAdministrativa = oVeiSel.Campos.Item("IND-RESTR-ADM").ValTrim > 0
                        .IndRestricaoJudicial = oVeiSel.Campos.Item("IND-RESTR-JUD").ValTrim > 0
                        ' Only type 3 sets this to True, because type 1 runs through the same
                        ' branch.
                        .IndPlacaEspecial = (oVeiSel.Cin("TIPO-SAIDA").ValTrim = 3)
                        .UFplaca = oVeiSel.Campos.Item("UF-PLACA").ValTrim
                        .Placa = oVeiSel.Campos.Item("PLACA").ValTrim

                        .Chassi = oVeiSel.Campos.Item("CHASSI").ValTrim
                        .RENAVAM = oVeiSel.Campos.Item("RENAVAM").ValTrim
                        .CodSitVeic = oVeiSel.Campos.Item("COD-SIT-VEIC").ValTrim
                        .Motor = oVeiSel.Campos.Item("MOTOR").ValTrim

                        .CodMunicEmplac = oVeiSel.Campos.Item("COD-MUN-EMPLAC").ValTrim
                        .CodTipo = oVeiSel.Campos.Item("COD-TIPO").ValTrim
                        .CodMarca = oVeiSel.Campos.Item("COD-MARCA").ValTrim
                        .DescrMarca = oVeiSel.Campos.Item("DESCR-MARCA").ValTrim

                        .CodEspecie = oVeiSel.Campos.Item("COD-ESPECIE").ValTrim
                        .CodCarroceria = oVeiSel.Campos.Item("COD-CARROCERIA").ValTrim
                        .CodCor = oVeiSel.Campos.Item("COD-COR").ValTrim
                        .CodCombustivel = oVeiSel.Campos.Item("COD-COMB").ValTrim

                        .CodProcedencia = oVeiSel.Campos.Item("COD-PROCED").ValTrim
                        .CodCategoria = oVeiSel.Campos.Item("COD-CATEGORIA").ValTrim
                        .AnoFabricacao = oVeiSel.Campos.Item("ANO-FABR").ValTrim
                        .AnoModelo = oVeiSel.Campos.Item("ANO-MODELO").ValTrim

                        ' Units are appended to these values, so Potencia, CMT, PBT, CapCarga and
                        ' Lotacao hold display text rather than plain numbers.
                        .Potencia = oVeiSel.Campos.Item("POTENCIA").ValTrim & " CV"
                        .Cilindradas = oVeiSel.Campos.Item("CILINDRADAS").ValTrim
                        ' The raw value is in hundredths of a ton. For example, 1250 becomes 12.5
                        ' and then "12.50 ton"; the separators follow the current culture.
                        .CMT = VB6.Format(oVeiSel.Campos.Item("CMT").ValTrim / 100, "#,##0.00") & " ton"
                        .PBT = VB6.Format(oVeiSel.Campos.Item("PBT").ValTrim / 100, "#,##0.00") & " ton"

                        .CapCarga = VB6.Format(oVeiSel.Campos.Item("CAP-CARGA").ValTrim / 100, "#,##0.00") & " ton"
                        .Lotacao = oVeiSel.Campos.Item("LOTACAO").ValTrim & " pessoas"

                        .SAMDultAtualizacao = oVeiSel.Campos.Item("SAMD-ULT-ATU").ValTrim

                        .PropFisJur = oVeiSel.Campos.Item("TP-PES-PROP").ValTrim
                        .PropCPFCNPJ = oVeiSel.Campos.Item("CPF-CNPJ-PROP").ValTrim
                        .PropNome = oVeiSel.Campos.Item("NOME-PROP").ValTrim
                        .Pointer = oVeiSel.Campos.Item("POINTER").ValTrim

                        .PropEndereco = oVeiSel.Campos.Item("RUA-PROP").ValTrim

                        .PropCodMunicipio = oVeiSel.Campos.Item("COD-MUNIC-PROP").ValTrim
                        .PropMunicipio = oVeiSel.Campos.Item("NOME-MUNIC-PROP").ValTrim

                        .PropUF = oVeiSel.Campos.Item("UF-PROP").ValTrim
                        .PropCEP = oVeiSel.Campos.Item("CEP-PROP").ValTrim

                        .JulTransBin = oVeiSel.Campos.Item("JUL-TRANS-BIN").ValTrim
                        .CodTransBin = oVeiSel.Campos.Item("COD-TRANS-BIN").ValTrim
                        .SeqTransBin = oVeiSel.Campos.Item("SEQ-TRANS-BIN").ValTrim

                        .PlacaQuente = oVeiSel.Campos.Item("PLACA-QUENTE").ValTrim
                        .PropTipoIdent = oVeiSel.Campos.Item("TIPO-IDENT").ValTrim
                        .PropNroIdent = oVeiSel.Campos.Item("NRO-IDENT").ValTrim
                        .PropOrgaoIdent = oVeiSel.Campos.Item("ORGAO-IDENT").ValTrim
                        .PropUfIdent = oVeiSel.Campos.Item("UF-IDENT").ValTrim

                        ' This is derived from .Placa, so it has to stay after Placa is assigned
                        ' in this block.
                        .PlacaEmNumeros = FunVei.CalculaPlacaEmNumeros(.Placa)

                        ' Each description is looked up from a code set earlier in the block, so
                        ' these lines depend on the code assignments coming first.
                        .DescrProcedencia = FunVei.getDescricao(VeiDominios.Procedencia, .CodProcedencia)
                        .DescrEspecie = FunVei.getDescricao(VeiDominios.Especie, .CodEspecie)
                        .DescrTipo = FunVei.getDescricao(VeiDominios.Tipo, .CodTipo)
                        .DescrCarroceria = FunVei.getDescricao(VeiDominios.Carroceria, .CodCarroceria)
                        .DescrCor = FunVei.getDescricao(VeiDominios.Cor, .CodCor)
                        .DescrCombustivel = FunVei.getDescricao(VeiDominios.Combustivel, .CodCombustivel)
                        .DescrCategoria = FunVei.getDescricao(VeiDominios.Categoria, .CodCategoria)

                        .DescrSitVeiculo = oVeiSel.Campos.Item("DESC-SIT-VEI").ValTrim

                        ' The municipality name comes from looking up CodMunicEmplac rather than
                        ' from the reply's own fields.
                        .DescrMunicEmplac = FunEnd.ConsultaMunicipioRENAVAM(.CodMunicEmplac).NomeMunicipio


                        .Aviso = oVeiSel.Cin("AVISO").ValTrim
                        ' This marks the selected vehicle as filled from a full record, which the
                        ' summary entries of type 2 never are.
                        .VeiculoCadastrado = True
                    End With
                Case 2

                    ' The loop bound QTD-OCORR is read once, when the loop starts; a count of zero
                    ' adds nothing to moVeiculos.
                    For i As Short = 1 To oVeiSel.Campos.Item("QTD-OCORR").Valor(1)

                        ' A new instance is made on each pass, so each Add receives its own
                        ' object, and only the summary fields are filled.
                        oVeiculo = New VeiculoED
                        oVeiculo.UFplaca = oVeiSel.Campos.Item("UF-PLACA").Valor(1, i)
                        oVeiculo.Placa = oVeiSel.Campos.Item("PLACA").Valor(1, i)
                        oVeiculo.Chassi = oVeiSel.Campos.Item("CHASSI").Valor(1, i)

                        oVeiculo.AnoFabricacao = oVeiSel.Campos.Item("ANO-FABR").Valor(1, i)
                        oVeiculo.CodMarca = oVeiSel.Campos.Item("COD-MARCA").Valor(1, i)
                        oVeiculo.DescrMarca = oVeiSel.Campos.Item("DESCR-MARCA").Valor(1, i)
                        oVeiculo.RENAVAM = oVeiSel.Campos.Item("RENAVAM").Valor(1, i)

                        moVeiculos.Add(oVeiculo)
                    Next i


                Case Else
                    ' An empty AVISO means the output type itself is unknown and gives error
                    ' -1205; otherwise error -1206 passes the warning text through.
                    If oVeiSel.Cin("AVISO").ValTrim = "" Then
                        Err.Raise(-1205, "PRD1LibG", "Tipo de área inválida (" & oVeiSel.Cin("TIPO-SAIDA").ValTrim & ")!")
                    Else
                        Err.Raise(-1206, "PRD1LibG", "AVISO: " & oVeiSel.Cin("AVISO").ValTrim)
                    End If
            End Select
        Catch ex As Exception
            ' Every error in this method, including the ones raised above, leaves as a plain
            ' Exception with the same message; the original exception, with its number, stays
            ' reachable only through InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
End Namespace
