' Stand-in for PRD1LibC.CMfTransacao (VB6 library): the field layout of a mainframe (COBOL)
' transaction. Written from its callers NorteNix Servidor/Mainframe/TransacaoCobol.vb and
' VBant/AutomoduloVB6.vb and from the transactions built on them (fields read as
' Cin("NAME").Valor / .ValTrim / .Tamanho / .QtdOcor, group fields as .Valor(occurrence)).
' Only the layout: the stand-in session sends no transaction to a mainframe.
Imports System.Runtime.InteropServices

<ProgId("PRD1LibC.CMfTransacao")>
Public Class CMfTransacao

    ''' <summary>The header fields the transactions use, with their sizes.</summary>
    Private Shared ReadOnly moCabecalho As (Nome As String, Tamanho As Integer, Tipo As Short)() =
        {("HDR-VERSAO-LAYOUT", 2, 0), ("HDR-FUNCAO", 1, 1), ("HDR-FIM-RAJADA", 1, 0)}

    Public Function NewCollection() As RegistroMf
        Return New RegistroMf
    End Function

    Public ReadOnly Property SIZE_NOVO_HDR_IN As Integer
        Get
            Return moCabecalho.Sum(Function(c) c.Tamanho)
        End Get
    End Property

    Public ReadOnly Property SIZE_NOVO_HDR_OUT As Integer
        Get
            Return SIZE_NOVO_HDR_IN
        End Get
    End Property

    Public Sub DefineHeader90(ByVal sMsgKey As String, ByVal oCin As RegistroMf, ByVal oCout As RegistroMf)
        For Each oRegistro As RegistroMf In {oCin, oCout}
            Dim lPos As Integer = 0
            For Each c In moCabecalho
                DefineCampos2(oRegistro, c.Nome, c.Tamanho, c.Tipo, lPos)
            Next
        Next
    End Sub

    Public Sub DefineTransacao(ByVal sMsgKey As String, ByVal oCin As RegistroMf, ByVal oCout As RegistroMf, ByVal bDefineHeader As Boolean,
                               ByVal bEntradaBinaria As Boolean, ByVal bSaidaBinaria As Boolean)
        If bDefineHeader Then DefineHeader90(sMsgKey, oCin, oCout)
    End Sub

    ''' <summary>
    ''' Adds a field at lposreg and moves lposreg past it. A field of an open group repeats as often
    ''' as the group.
    ''' </summary>
    Public Sub DefineCampos2(ByVal oRegistro As RegistroMf, ByVal sCampo As String, ByVal lTam As Integer, ByVal eTipo As Short, ByRef lposreg As Integer,
                             Optional ByVal bGrupo As Boolean = False, Optional ByRef iGrupo As Object = 0, Optional ByVal sDescricao As String = "",
                             Optional ByVal bUpperCase As Boolean = True, Optional ByVal bSemAcentuacao As Boolean = True, Optional ByVal bSemBrancos As Boolean = False)
        Dim oGrupo As CampoMf = oRegistro.Grupo(CInt(iGrupo))
        oRegistro.Adiciona(New CampoMf(sCampo, lposreg, lTam, eTipo, If(oGrupo Is Nothing, 1, oGrupo.QtdOcor), bUpperCase))
        lposreg += lTam
    End Sub

    ''' <summary>A field over an area already defined: the caller sets lposreg back to that area.</summary>
    Public Sub ReDefineCampos(ByVal oRegistro As RegistroMf, ByVal sCampo As String, ByVal lTam As Integer, ByVal eTipo As Short, ByRef lposreg As Integer,
                              ByVal bGrupo As Boolean, ByRef iGrupo As Object, ByVal sDescricao As String,
                              ByVal bUpperCase As Boolean, ByVal bSemAcentuacao As Boolean, ByVal bSemBrancos As Boolean)
        DefineCampos2(oRegistro, sCampo, lTam, eTipo, lposreg, bGrupo, iGrupo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos)
    End Sub

    ''' <summary>Opens a group of iQtdOcorr occurrences at lposreg; iGrupo gets its number.</summary>
    Public Sub DefineGrupo(ByVal oRegistro As RegistroMf, ByVal sCampo As String, ByRef lposreg As Integer, ByRef iGrupo As Object, ByVal iQtdOcorr As Short)
        oRegistro.Adiciona(New CampoMf(sCampo, lposreg, 0, 1, iQtdOcorr, False))
        iGrupo = oRegistro.AbreGrupo(sCampo)
    End Sub

    Public Sub ReDefineGrupo(ByVal oRegistro As RegistroMf, ByVal sCampo As String, ByRef lposreg As Integer, ByRef iGrupo As Object, ByVal iQtdOcor As Short)
        DefineGrupo(oRegistro, sCampo, lposreg, iGrupo, iQtdOcor)
    End Sub

    ''' <summary>Closes a group: its size is one occurrence times the occurrences, and lposreg moves past all of them.</summary>
    Public Sub EncerraGrupo(ByVal oRegistro As RegistroMf, ByRef iGrupo As Integer, ByRef lposreg As Integer)
        Dim oGrupo As CampoMf = oRegistro.Grupo(iGrupo)
        Dim lOcorrencia As Integer = lposreg - oGrupo.Posicao
        oGrupo.Tamanho = lOcorrencia * oGrupo.QtdOcor
        lposreg = oGrupo.Posicao + oGrupo.Tamanho
    End Sub

End Class

''' <summary>The fields of one record (a transaction's input or output), by name.</summary>
Public Class RegistroMf

    Private ReadOnly moCampos As New Dictionary(Of String, CampoMf)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly msGrupos As New List(Of String)

    Default Public ReadOnly Property Item(ByVal sNome As String) As CampoMf
        Get
            Return moCampos(sNome)
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return moCampos.Count
        End Get
    End Property

    Friend Sub Adiciona(ByVal oCampo As CampoMf)
        moCampos(oCampo.Nome) = oCampo
    End Sub

    Friend Function AbreGrupo(ByVal sNome As String) As Integer
        msGrupos.Add(sNome)
        Return msGrupos.Count
    End Function

    ''' <summary>The group numbered iGrupo (from 1), or Nothing.</summary>
    Friend Function Grupo(ByVal iGrupo As Integer) As CampoMf
        If iGrupo < 1 OrElse iGrupo > msGrupos.Count Then Return Nothing
        Return moCampos(msGrupos(iGrupo - 1))
    End Function

End Class

''' <summary>One field: PIC 9 (Tipo 0) or PIC X (Tipo 1), repeated QtdOcor times.</summary>
Public Class CampoMf

    Public ReadOnly Nome As String
    Public ReadOnly Posicao As Integer
    Public Tamanho As Integer
    Public ReadOnly Tipo As Short
    Public ReadOnly QtdOcor As Integer
    Private ReadOnly mbMaiusculas As Boolean
    Private ReadOnly moValores() As Object

    Friend Sub New(ByVal sNome As String, ByVal lPosicao As Integer, ByVal lTamanho As Integer, ByVal iTipo As Short, ByVal iQtdOcor As Integer, ByVal bMaiusculas As Boolean)
        Nome = sNome
        Posicao = lPosicao
        Tamanho = lTamanho
        Tipo = iTipo
        QtdOcor = Math.Max(iQtdOcor, 1)
        mbMaiusculas = bMaiusculas
        ReDim moValores(QtdOcor - 1)
    End Sub

    ''' <summary>The value of an occurrence (1 to QtdOcor; 0 or none is the first).</summary>
    Public Property Valor(Optional ByVal iOcorr As Integer = 0) As Object
        Get
            Dim v As Object = moValores(Math.Max(iOcorr, 1) - 1)
            If v Is Nothing Then Return IIf(Tipo = 0, 0, "")
            Return v
        End Get
        Set(ByVal value As Object)
            If Tipo <> 0 AndAlso mbMaiusculas AndAlso TypeOf value Is String Then value = UCase(value)
            moValores(Math.Max(iOcorr, 1) - 1) = value
        End Set
    End Property

    Public ReadOnly Property ValTrim As String
        Get
            Return Trim(CStr(Valor))
        End Get
    End Property

End Class
