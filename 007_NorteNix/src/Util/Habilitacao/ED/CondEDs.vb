' Holds a condutor search request, its result rows and the list that carries them. CondutorED
' keeps the query keys (TipoConsulta, NroDocumento, UFDocumento, UFConsulta, ApenasCondutores)
' behind properties, and the many result values as public fields grouped by the Cnh, Cond and
' Descr prefixes. ListaCondutorED is a List(Of CondutorED) that adds one selected index and a
' ListaParcial flag. CondSel here repeats, over these types, the search class of the enclosing
' Util.Habilitacao namespace: it fills a query CondutorED, lets Forms.CondutorSelecao run it, and
' copies the found records into its list. Seleciona must be called on that list before the
' parameterless getCondutor returns anything.
Namespace Util.Habilitacao.ED

    ''' <summary>
    ''' Serves both as the search request, where CondSel fills only the four query properties, and
    ''' as each result row that arrives through ListaCond.
    ''' </summary>
    Public Class CondutorED
        Public Aviso As String

        Private miTipoConsulta As TipoDocumento
        Public Property TipoConsulta() As TipoDocumento
            Get
                Return miTipoConsulta
            End Get
            Set(ByVal Value As TipoDocumento)
                miTipoConsulta = Value
            End Set
        End Property

        Private msNroDocumento As String
        Public Property NroDocumento() As String
            Get
                Return msNroDocumento
            End Get
            Set(ByVal Value As String)
                msNroDocumento = Value
            End Set
        End Property

        Private msUFDocumento As String
        Public Property UFDocumento() As String
            Get
                Return msUFDocumento
            End Get
            Set(ByVal Value As String)
                msUFDocumento = Value
            End Set
        End Property

        Private msNome As String
        Public Property Nome() As String
            Get
                Return msNome
            End Get
            Set(ByVal Value As String)
                msNome = Value
            End Set
        End Property

        Private msNomeMae As String
        Public Property NomeMae() As String
            Get
                Return msNomeMae
            End Get
            Set(ByVal Value As String)
                msNomeMae = Value
            End Set
        End Property

        Private msNomePai As String
        Public Property NomePai() As String
            Get
                Return msNomePai
            End Get
            Set(ByVal Value As String)
                msNomePai = Value
            End Set
        End Property

        Private msSAMDNascimento As String
        Public Property SAMDNascimento() As String
            Get
                Return msSAMDNascimento
            End Get
            Set(ByVal Value As String)
                msSAMDNascimento = Value
            End Set
        End Property

        Private miSexo As Sexo
        Public Property Sexo() As Sexo
            Get
                Return miSexo
            End Get
            Set(ByVal Value As Sexo)
                miSexo = Value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a Double, so any leading zeros of the number are not stored and must be added
        ''' back when it is formatted as text.
        ''' </summary>
        Private mdCPF As Double
        Public Property CPF() As Double
            Get
                Return mdCPF
            End Get
            Set(ByVal Value As Double)
                mdCPF = Value
            End Set
        End Property

        Private msUFConsulta As String
        Public Property UFConsulta() As String
            Get
                Return msUFConsulta
            End Get
            Set(ByVal Value As String)
                msUFConsulta = Value
            End Set
        End Property

        Private mbApenasCondutores As Boolean
        Public Property ApenasCondutores() As Boolean
            Get
                Return mbApenasCondutores
            End Get
            Set(ByVal Value As Boolean)
                mbApenasCondutores = Value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the query values above, the result values are plain public fields with no setter
        ''' logic, so nothing checks what is assigned to them.
        ''' </summary>
        Public CnhTipoRegistro As Long
        Public CnhRegistro2 As Double
        Public CnhUFDominio As String
        Public CnhSAMDValid As String
        Public CnhCateg2R As String
        Public CnhCateg4R As String
        Public CnhPGU As Long
        Public CnhUFPrimHab As String
        Public CnhSAMDPrimHab As String
        Public CnhSituacao As String
        Public CondNome As String
        Public CondNomeMae As String
        Public CondNomePai As String
        Public CondCPF As Double
        Public CnhFormulario As Long
        Public CondCodLocalNasc As Long
        Public CondCodNacionalid As Long
        Public CondIdentCodTipo As Long
        Public CondIdentNro As String
        Public CondIdentOrgao As String
        Public CondIdentUF As String
        Public CondSAMDNasc As String
        Public CondSexo As Integer
        Public CondSituacao As String
        ''' <summary>
        ''' CEP and the address codes are also Doubles, so, as with CPF, leading zeros are not kept.
        ''' </summary>
        Public CondEndCEP As Double
        Public CondEndCompl As String
        Public CondEndCodLograd As Double
        Public CondEndCodMunic As Double
        Public CondEndNro As String
        'Descrições dos códigos de bloqueio
        Public DescrCnhTipoRegistro As String
        Public DescrCondLocalNasc As String
        Public DescrCondNacionalidade As String
        Public DescrCondIdentTipo As String
        Public DescrCondEndereco1 As String
        Public DescrCondEndereco2 As String
        Public DescrCondEndLograd As String
        Public DescrCondEndMunic As String
    End Class

    ''' <summary>
    ''' Keeps the items and the chosen item together. The selection is an index into this same list,
    ''' not a reference to a CondutorED, so it follows whatever entry sits at that position.
    ''' </summary>
    Public Class ListaCondutorED
        Inherits List(Of CondutorED)

        ''' <summary>
        ''' The field initializers have already left the list empty and ListaParcial False, so this
        ''' call only repeats that through the overloaded Clear.
        ''' </summary>
        Public Sub New()
            Clear()
        End Sub
        ''' <summary>
        ''' When miSelIndex is negative, the function ends without a Return and so yields Nothing.
        ''' Otherwise it reads the list at that position.
        ''' </summary>
        Public Function getSelecionado() As CondutorED
            If miSelIndex >= 0 Then
                Return Me(miSelIndex)
            End If
        End Function
        ''' <summary>
        ''' Only the upper bound is checked. With three items, indexes 0 to 2 are stored and 3
        ''' throws.
        ''' </summary>
        Public Sub Seleciona(ByVal index As Integer)
            If index < Me.Count Then
                miSelIndex = index
            Else
                Throw New Exception("Índice fora do limite da lista de condutores!")
            End If
        End Sub
        ''' <summary>
        ''' Declared Overloads rather than Overrides because List(Of T).Clear is not overridable. A
        ''' call made through a List(Of CondutorED) reference reaches the base Clear and leaves
        ''' ListaParcial as it was.
        ''' </summary>
        Public Overloads Sub Clear()
            MyBase.Clear()
            ListaParcial = False
        End Sub
        ''' <summary>
        ''' A value of -1 means nothing is selected. Seleciona is the only member here that changes
        ''' it.
        ''' </summary>
        Private miSelIndex As Integer = -1
        ''' <summary>
        ''' Read and written through CondSel.ListaParcial. Clear sets it back to False.
        ''' </summary>
        Public ListaParcial As Boolean = False
    End Class

    Public Class CondSel

        Private moLista As New ListaCondutorED

        ''' <summary>
        ''' Returns True only on a successful LocalizarAutomaticamente. Exceptions go to
        ''' FunGen.TrataErro and are not rethrown, so the caller sees just the result assigned so
        ''' far.
        ''' </summary>
        Public Function LocalizarPorDocumento(ByVal iTipoDocumento As TipoDocumento, ByVal sNroDocumento As String, ByVal sUFDocumento As String, Optional ByVal sUFConsulta As String = "") As Boolean
            Try
                LocalizarPorDocumento = False
                ' Clearing first means a failed search leaves an empty list with ListaParcial
                ' False.
                moLista.Clear()
                Dim oCond As New CondutorED
                oCond.TipoConsulta = iTipoDocumento
                oCond.NroDocumento = sNroDocumento
                oCond.UFDocumento = sUFDocumento
                oCond.UFConsulta = sUFConsulta
                Dim fCond As New Forms.CondutorSelecao
                If fCond.LocalizarAutomaticamente(oCond) Then
                    LocalizarPorDocumento = True
                    ' The list was cleared above, so it holds only this search's results.
                    moLista.AddRange(fCond.ListaCond)
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Function
        ''' <summary>
        ''' Count is narrowed from Integer to Short, so this holds only while the list has at most
        ''' 32767 entries.
        ''' </summary>
        Public ReadOnly Property QtdItensLista() As Short
            Get
                Return moLista.Count
            End Get
        End Property
        Public ReadOnly Property getCondutor(ByVal iIndice As Short) As CondutorED
            Get
                Return moLista(iIndice)
            End Get
        End Property
        ''' <summary>
        ''' Returns Nothing until Seleciona has been called on ListaCondutor with a valid index.
        ''' </summary>
        Public ReadOnly Property getCondutor() As CondutorED
            Get
                Return moLista.getSelecionado
            End Get
        End Property
        Public ReadOnly Property ListaCondutor() As ListaCondutorED
            Get
                Return moLista
            End Get
        End Property
        Public CaptionForm As String
        Public CaptionBotao As String
        Friend Property ListaParcial As Boolean
            Get
                Return moLista.ListaParcial
            End Get

            Set(value As Boolean)
                moLista.ListaParcial = value
            End Set
        End Property
    End Class

End Namespace
