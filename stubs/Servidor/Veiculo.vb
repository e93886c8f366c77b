' Part of the stand-in web-service server (see Servidor.vb): the dealers' vehicles (veiculo), and
' the outside registries the program consults - state and national vehicle registers (veiculoUF, veiculoBIN),
' restrictions (restricao), deposit (crdVeiculo) and write-off requests (requisicaoBaixa).

Public Class CdvVeiculoSoap
    Inherits Servico
    Public Sub New()
        MyBase.New("veiculo")
    End Sub

    Public Function listaCoresVeiculo() As Object
        Return Loja.Lista("cor", Nothing).ToArray()
    End Function

    ''' <summary>Vehicles with the invoice and dealer that brought them in.</summary>
    Public Function listaVeiculoCertidao(pesq As Object) As Object
        Dim l As New List(Of Object)
        For Each v In Loja.Lista(Ent, pesq, "codCredenciado", "nroNumero", "nroSerie", "nroNumeroInformadoCdv")
            Dim item = Loja.Lista("notaFiscalItem", Nothing).FirstOrDefault(Function(i) Object.Equals(Le(Le(i, "veiculo"), "nroIntVeiculo"), Le(v, "nroIntVeiculo")))
            Dim nf = Le(item, "notaFiscalCompra")
            Dim d As New Dictionary(Of String, Object)
            For Each c In {"nroIntVeiculo", "txtPlaca", "txtChassi", "txtRenavam", "anoModelo", "indAutorizadoCalmetec", "txtCertidaoBaixa"}
                d(c) = Le(v, c)
            Next
            d("nroIntModelo") = Le(Le(v, "modelo"), "nroIntModelo") : d("nomeModelo") = Le(Le(v, "modelo"), "nomeModelo") : d("nomeMarca") = Le(Le(Le(v, "modelo"), "marcaED"), "nomeMarca")
            d("codCredenciado") = Le(nf, "codCredenciado") : d("nroNumero") = CStr(Le(nf, "nroNumero")) : d("nroSerie") = Le(nf, "nroSerie") : d("nroNumeroInformadoCdv") = Le(nf, "nroNumeroInformadoCdv")
            If {"codCredenciado", "nroSerie", "nroNumeroInformadoCdv"}.All(Function(c) Not Preenchido(pesq, c) OrElse String.Equals(CStr(Le(pesq, c)), CStr(d(c)), StringComparison.OrdinalIgnoreCase)) AndAlso
               (Not Preenchido(pesq, "nroNumero") OrElse CStr(Le(pesq, "nroNumero")) = CStr(d("nroNumero"))) AndAlso
               (CStr(Le(pesq, "indCertidaoBaixa")) <> "S" OrElse Preenchido(v, "txtCertidaoBaixa")) AndAlso (CStr(Le(pesq, "indCertidaoBaixa")) <> "N" OrElse Not Preenchido(v, "txtCertidaoBaixa")) Then l.Add(d)
        Next
        Return l.ToArray()
    End Function
End Class

Public Class CdvVeiculo
    Inherits CdvVeiculoSoap
End Class

''' <summary>A restriction on a vehicle in the outside registers (nacional = the national base).</summary>
Public Class Restricao
    Public Property placa As String
    Public Property chassi As String
    Public Property nacional As Boolean
    Public Property nroRestr As Long
    Public Property codigo As Integer
    Public Property descricao As String
End Class

''' <summary>Vehicle registers (ASMX SisVeiculoSoapWS and WCF VeiVeiculoSoapWS): the state base
''' (veiculoUF) or, when the request asks for dadosBIN, the national base (veiculoBIN).</summary>
Public Class SisVeiculoSoap
    Private Shared ReadOnly CRITERIOS As String() = {"placa", "chassi", "renavam", "motor"}

    ''' <summary>The vehicle that matches every criterion the request fills (plate, chassis, Renavam, engine).</summary>
    Public Function consultaVeiculo(pedido As Object) As Object
        Dim base = If(CBool(If(Le(pedido, "dadosBIN"), False)), "veiculoBIN", "veiculoUF")
        Dim dados = CRITERIOS.Where(Function(c) Preenchido(pedido, c)).ToList()
        Dim r = Registros(base).FirstOrDefault(Function(v) dados.Count > 0 AndAlso dados.All(Function(c) String.Equals(CStr(Le(v, c)), CStr(Le(pedido, c)), StringComparison.OrdinalIgnoreCase)))
        If r Is Nothing Then Throw New Exception("Nenhum veículo encontrado com os critérios informados.")
        Return Clona(r)
    End Function

    ''' <summary>REST vei/rest/renavam/consultaVeiculoPorCaixaDeCambio: the vehicle with that gearbox
    ''' number (state base, then national) as a JSON object; an empty object when there is none.</summary>
    Public Shared Function PorCaixaDeCambio(nro As String) As String
        Dim v = {"veiculoUF", "veiculoBIN"}.SelectMany(Function(b) Registros(b)).FirstOrDefault(Function(x) String.Equals(CStr(Le(x, "caixaCambio")), nro, StringComparison.OrdinalIgnoreCase))
        Dim campos = If(v Is Nothing, New String() {}, {"placa", "chassi", "renavam", "motor", "caixaCambio", "ufPlaca", "descMarca"})
        Return Json(campos.Select(Function(c) New XElement(c, CStr(Le(v, c)))))
    End Function
End Class

Public Class VeiVeiculoSoap
    Inherits SisVeiculoSoap
End Class

Public Class SisRestricaoSoap
    Private Function Restricoes(pesq As Object, nacional As Boolean) As List(Of Restricao)
        Return Registros("restricao").Cast(Of Restricao)().Where(Function(r) r.nacional = nacional AndAlso
            ((Preenchido(pesq, "placa") AndAlso String.Equals(r.placa, CStr(Le(pesq, "placa")), StringComparison.OrdinalIgnoreCase)) OrElse
             (Preenchido(pesq, "chassi") AndAlso String.Equals(r.chassi, CStr(Le(pesq, "chassi")), StringComparison.OrdinalIgnoreCase)))).ToList()
    End Function

    Public Function listaCompleta(pesq As Object) As Object
        Dim l = Restricoes(pesq, False)
        If l.Count = 0 Then Throw New Exception("Nenhuma restrição encontrada.")
        Return l.ToArray()
    End Function

    Public Function listaBaseNacional(pesq As Object) As Object
        Dim l = Restricoes(pesq, True)
        If l.Count = 0 Then Throw New Exception("Nenhuma restrição encontrada na base nacional.")
        Return l.ToArray()
    End Function
End Class

Public Class SisConsultaCrd
    Public Function consultaVeiculoDeposito(pesq As Object) As Object
        Return Loja.Lista("crdVeiculo", Nothing).FirstOrDefault(Function(v) {"placa", "chassi"}.Any(Function(c) Preenchido(pesq, c) AndAlso String.Equals(CStr(Le(v, c)), CStr(Le(pesq, c)), StringComparison.OrdinalIgnoreCase)))
    End Function
End Class

Public Class SisRequisicaoBaixaSoap
    Public Function consultaUltimo(pesq As Object) As Object
        Return Loja.Lista("requisicaoBaixa", Nothing).LastOrDefault(Function(v) {"placa", "chassi"}.Any(Function(c) Preenchido(pesq, c) AndAlso String.Equals(CStr(Le(v, c)), CStr(Le(pesq, c)), StringComparison.OrdinalIgnoreCase)))
    End Function
End Class

''' <summary>The last write-off request of a vehicle (seed of SisRequisicaoBaixaSoapWS.consultaUltimo).</summary>
Public Class RequisicaoBaixa
    Public Property placa As String
    Public Property chassi As String
    Public Property nroCertidao As Long
    Public Property nroVia As Integer
    Public Property requerente As String
    Public Property municipio As String
    Public Property uf As String
End Class
