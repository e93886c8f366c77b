''' <summary>
''' Holds an array of CdvEstoqueSoapWS stock entries, a list of ICdvTVGRow rows and a Boolean flag
''' in module-level fields shared by every caller. The properties return and replace these
''' references directly, and LimparListas drops both lists but leaves the flag as it was.
''' </summary>
Module MantemComponentePassivo

    Private listaEstoqueEntrada() As Global.SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
    Private listaRows As List(Of Global.SELTETOR.ICdvTVGRow)

    Public Property mantemListaEstoqueEntrada() As Global.SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED()
        Get
            Return listaEstoqueEntrada
        End Get
        Set(ByVal value As Global.SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED())
            listaEstoqueEntrada = value
        End Set
    End Property

    ''' <summary>
    ''' Starts False and is never changed by LimparListas.
    ''' </summary>
    Private bMantemListas As Boolean

    Public Property mantemListaRows() As Global.System.Collections.Generic.List(Of Global.SELTETOR.ICdvTVGRow)
        Get
            Return listaRows
        End Get
        Set(ByVal value As Global.System.Collections.Generic.List(Of Global.SELTETOR.ICdvTVGRow))
            listaRows = value
        End Set
    End Property

    Public Property MantemListas() As Boolean
        Get
            Return bMantemListas
        End Get
        Set(value As Boolean)
            bMantemListas = value
        End Set
    End Property

    Public Sub LimparListas()
        ' After this, both list properties return Nothing until reassigned, so readers must check
        ' before use.
        listaEstoqueEntrada = Nothing
        listaRows = Nothing
    End Sub
End Module
