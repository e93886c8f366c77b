' Keeps a most-recent-first list of values for each history key in INI sections, for use by combo
' boxes. CarregaHistorico reads the numbered keys of a section into a list and blanks leftovers
' past the current limit. AtualizaHistorico moves or inserts a value at the front of that list.
' GravaHistorico writes the list back and stamps the change date. Placa and chassi keys are stored
' in reverse, under keys QuantHist - 1 down to 0 in their own file, while other keys use 1 to
' QuantHist. The history type, fixed by the constructor, sets the section prefix, the size limit
' and whether an INI file name is built.
Option Strict On
Option Explicit On

Imports NorteNix.Util
Imports NorteNix.Servidor

Namespace Util
    Public Class HistoricoCombo
        ''' <summary>
        ''' Prepended to every section name passed to the INI routines, so each history type keeps
        ''' its own sections; it is empty for ComboBoxSimples.
        ''' </summary>
        Private msPrefixoSecao As String
        Private miTipoHistorico As TiposDeHistorico
        ''' <summary>
        ''' Most entries a history holds; reading, trimming and writing all use it as the limit.
        ''' </summary>
        Private miQuantHist As Integer

        Public Enum TiposDeHistorico
            ComboBoxSimples = 0
            PRCombo = 1
            ComboGIDFunc = 2
        End Enum

        ''' <summary>
        ''' Shared shortcut for PRCombo histories: loads the key, moves valor to the front and
        ''' writes the result back. Loading may already rewrite the section when it finds leftover
        ''' entries.
        ''' </summary>
        Public Shared Sub AtualizaHistoricoPrCombo(ByVal chave As String, ByVal valor As String)
            Dim o As New Util.HistoricoCombo(True)
            o.GravaHistorico(chave, o.AtualizaHistorico(valor, chave))
            o = Nothing
        End Sub

        ''' <summary>
        ''' Returns the stored entries newest first, skipping blank keys; an empty key returns an
        ''' empty list without touching the INI. Reading also erases entries that lie past the
        ''' current QuantHist limit.
        ''' </summary>
        Public Function CarregaHistorico(ByVal sChaveHist As String) As List(Of String)
            Try
                Dim lsHist As New List(Of String)
                Dim sHist As String = ""
                Dim i As Integer = 0

                If sChaveHist <> "" Then
                    'Chave de placa/chassi sao guardadas 'de baixo pra cima' e nao 'de cima para baixo'.
                    'Para que o item mais recente seja sempre o primeiro e assim, ao adicionar um novo valor, este fique no topo.
                    If sChaveHist.ToUpper = "PLACA" Or sChaveHist.ToUpper = "CHASSI" Then
                        ' Placa and chassi keys run from QuantHist - 1 down to 0, and reading the
                        ' highest key first yields newest first. With QuantHist 5 the keys are 4,
                        ' 3, 2, 1, 0. Empty keys are skipped, so the list has no gaps.
                        ' Keys above QuantHist - 1, left by a larger limit, hold the newest entries. They
                        ' are read first, the newest QuantHist are saved again under keys 0 up, and the cleanup
                        ' below blanks the keys from QuantHist up.
                        Dim iTopo As Integer = QuantHist - 1
                        ' Probes upward from the limit to find the highest filled key, so entries
                        ' saved under a larger limit are still found.
                        Do While LeINI(sChaveHist, (iTopo + 1).ToString) <> ""
                            iTopo = iTopo + 1
                        Loop
                        For i = iTopo To 0 Step -1
                            sHist = LeINI(sChaveHist, i.ToString)
                            If sHist <> "" AndAlso lsHist.Count < QuantHist Then
                                lsHist.Add(sHist)
                            End If
                        Next
                        If iTopo >= QuantHist Then
                            ' A copy is passed because GravaHistorico reverses its list in place;
                            ' passing lsHist itself would hand the caller the entries oldest
                            ' first.
                            GravaHistorico(sChaveHist, New List(Of String)(lsHist))
                        End If
                        ' Starts the cleanup at the first key past the range just written.
                        i = QuantHist
                    Else
                        ' Key 1 is the newest entry; when this loop ends, i is QuantHist + 1, the
                        ' first key beyond the range.
                        For i = 1 To QuantHist
                            sHist = LeINI(sChaveHist, i.ToString)
                            If sHist <> "" Then
                                lsHist.Add(sHist)
                            End If
                        Next
                    End If

                    'apaga as sobras
                    Do
                        ' Blanks consecutive filled keys from i upward and stops at the first
                        ' empty one. For example, with QuantHist lowered from 8 to 5, keys 6, 7
                        ' and 8 are cleared. A filled key after a gap is not reached.
                        sHist = LeINI(sChaveHist, i.ToString)
                        If sHist <> "" Then
                            GravaINI(sChaveHist, i.ToString, "")
                        Else
                            Exit Do
                        End If
                        i = i + 1
                    Loop

                End If

                Return lsHist
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' Returns the list with sValor first without saving it; the caller passes it to
        ''' GravaHistorico. With QuantHist 5 and [A, B, C, D, E], adding C gives [C, A, B, D, E],
        ''' and adding F drops E and gives [F, A, B, C, D]. The match is exact and case-sensitive.
        ''' </summary>
        Public Function AtualizaHistorico(ByVal sValor As String, ByVal sChaveHist As String) As List(Of String)

            Try
                Dim lsHist As List(Of String) = CarregaHistorico(sChaveHist)
                'se já existe o valor na lista
                If lsHist.Contains(sValor) Then
                    'remove o valor
                    lsHist.RemoveAt(lsHist.IndexOf(sValor))
                ElseIf QuantHist = lsHist.Count Then
                    'remove tb o último, pois vai inserir esse
                    lsHist.RemoveAt(lsHist.Count - 1)
                End If

                lsHist.Insert(0, sValor)
                Return lsHist
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Function

        ''' <summary>
        ''' Writes lstHist into the numbered keys, blanking keys beyond its length, then stamps the
        ''' change date. For placa and chassi keys the caller's list is reversed in place. Entries
        ''' past QuantHist are not written.
        ''' </summary>
        Public Sub GravaHistorico(ByVal sChaveHist As String, ByVal lstHist As List(Of String))

            Try
                'PLACAS E CHASSI SAO GUARDADAS DE BAIXO PRA CIMA
                If sChaveHist.ToUpper = "PLACA" Or sChaveHist.ToUpper = "CHASSI" Then
                    ' After reversal the oldest entry sits at index 0, so key 0 gets the oldest
                    ' entry and key Count - 1 the newest. With QuantHist 5 and [X, Y, Z], keys 4
                    ' and 3 are blank, key 2 is X, key 1 is Y and key 0 is Z, which
                    ' CarregaHistorico reads back as X, Y, Z.
                    lstHist.Reverse()
                    For i As Integer = QuantHist - 1 To 0 Step -1
                        If i > lstHist.Count - 1 Then
                            GravaINI(sChaveHist, i.ToString, "")
                        Else
                            GravaINI(sChaveHist, i.ToString, lstHist.Item(i))
                        End If
                    Next
                Else
                    For i As Integer = 1 To QuantHist
                        If i > lstHist.Count Then
                            GravaINI(sChaveHist, i.ToString, "")
                        Else
                            ' Key i holds item i - 1, so key 1 is the newest entry.
                            GravaINI(sChaveHist, i.ToString, lstHist.Item(i - 1))
                        End If
                    Next
                End If

                AtualizaDataHistorico(sChaveHist)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Sub LimpaHistorico(ByVal sChaveHist As String)
            Try
                ' Clears the whole section for this key, including the date stamp, in the file
                ' NomeINI picks.
                ArquivoIni.LimpaSecao(Me.msPrefixoSecao & sChaveHist, Me.NomeINI(sChaveHist))
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Private Sub AtualizaDataHistorico(ByVal sChaveHist As String)
            Try
                ' SAMDUltAlt shares the section with the numbered entries; its non-numeric name
                ' keeps it out of the history reads.
                Me.GravaINI(sChaveHist, "SAMDUltAlt", NorteNix.Util.FunGen.ForSAMD(System.DateTime.Today.ToString))
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Property QuantHist() As Integer
            Get
                Return Me.miQuantHist
            End Get
            Set(ByVal value As Integer)
                Me.miQuantHist = value
            End Set
        End Property

        ''' <summary>
        ''' Full path of the INI file for a key; placa and chassi keys get a different file from
        ''' other keys.
        ''' </summary>
        Private ReadOnly Property NomeINI(ByVal sChaveHist As String) As String
            Get
                Try
                    If Not miTipoHistorico = TiposDeHistorico.ComboGIDFunc Then
                        Return NorteNix.Util.Paths.CaminhoD1(Me.NomeArqAmbiente(sChaveHist))
                    Else
                        Return "" 'Apenas para passar na chamada. Se é ComboGID não usa o Ini. Veja o LeINI()
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Get
        End Property

        ''' <summary>
        ''' Missing keys read as an empty string, which the history code treats as a blank slot.
        ''' </summary>
        Private Function LeINI(ByVal sSecao As String, ByVal sChave As String) As String
            Return ArquivoIni.Le(Me.msPrefixoSecao & sSecao, sChave, Me.NomeINI(sSecao), "")
        End Function

        Private Sub GravaINI(ByVal sSecao As String, ByVal sChave As String, ByVal sVlr As String)
            Call ArquivoIni.Grava(Me.msPrefixoSecao & sSecao, sChave, sVlr, Me.NomeINI(sSecao))
        End Sub

        ''' <summary>
        ''' Picks the file name by the logged-in environment and by whether the key is placa or
        ''' chassi. When FunGen.getMDI or FunServ.getMTM is Nothing, it falls back to the DES placa
        ''' file or the PRHistoricos.INI file.
        ''' </summary>
        Private ReadOnly Property NomeArqAmbiente(ByVal sChaveHist As String) As String
            Get
                Try
                    Dim lbPlacaChassi As Boolean = (sChaveHist.ToUpper = "PLACA" Or sChaveHist.ToUpper = "CHASSI")
                    If FunGen.getMDI Is Nothing = False AndAlso FunServ.getMTM Is Nothing = False Then
                        Select Case (FunServ.getMTM.Ambiente)
                            Case AmbienteLogado.Desenvolvimento
                                If lbPlacaChassi Then
                                    Return "D1HisPlcDES.INI"
                                End If
                                Return "PRHistoricosDES.INI"
                            Case AmbienteLogado.Treinamento
                                If lbPlacaChassi Then
                                    Return "D1HisPlcTRE.INI"
                                End If
                                Return "PRHistoricosTRE.INI"
                            Case AmbienteLogado.Homologacao
                                If lbPlacaChassi Then
                                    Return "D1HisPlcHML.INI"
                                End If
                                Return "PRHistoricosHML.INI"
                            Case AmbienteLogado.Testes
                                If lbPlacaChassi Then
                                    Return "D1HisPlcTST.INI"
                                End If
                                Return "PRHistoricosTST.INI"
                            Case Else
                                If lbPlacaChassi Then
                                    Return "D1HisPlc.INI" ' Produção
                                End If
                                Return "PRHistoricos.INI"
                        End Select
                    End If
                    If lbPlacaChassi Then
                        Return "D1HisPlcDES.ini"
                    End If
                    Return "PRHistoricos.INI"
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Get
        End Property

        ''' <summary>
        ''' Without arguments the history is a ComboBoxSimples.
        ''' </summary>
        Public Sub New()
            Me.New(False)
        End Sub

        Public Sub New(ByVal bPRCombo As Boolean)
            If bPRCombo Then
                miTipoHistorico = TiposDeHistorico.PRCombo
            Else
                miTipoHistorico = TiposDeHistorico.ComboBoxSimples
            End If
            ' Inicializa needs miTipoHistorico already set, because it calls NomeINI, which
            ' branches on it.
            Inicializa()
        End Sub

        Public Sub New(ByVal tipoHistorico As TiposDeHistorico)
            miTipoHistorico = tipoHistorico
            Inicializa()
        End Sub

        Private Sub Inicializa()
            Select Case miTipoHistorico
                Case TiposDeHistorico.ComboBoxSimples
                    Me.msPrefixoSecao = ""
                    Me.miQuantHist = 8
                Case TiposDeHistorico.PRCombo
                    Me.msPrefixoSecao = "PRCombo"
                    ' The limit comes from the QuantHist key of the PRCombo section in the
                    ' non-placa file, with a default of 5; CInt throws if the stored value is not
                    ' numeric.
                    Me.miQuantHist = CInt(Util.ArquivoIni.Le(Me.msPrefixoSecao, "QuantHist", Me.NomeINI(""), "5"))
                Case TiposDeHistorico.ComboGIDFunc
                    Me.msPrefixoSecao = "Historicos"
                    ' NomeINI yields an empty file name for this type, so the limit is read with
                    ' that name, with a default of 10.
                    Me.miQuantHist = CInt(Util.ArquivoIni.Le(Me.msPrefixoSecao, "QuantHist", Me.NomeINI(""), "10"))
                Case Else
                    ' Reached only when a value outside the enum is cast to TiposDeHistorico.
                    Throw New Exception("Tipo de Combo (" & miTipoHistorico.ToString() & ") não previsto!")
            End Select
        End Sub

    End Class
End Namespace
