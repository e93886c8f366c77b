' Works out the folders and files the application uses. It reads most of them from one section of
' the prCaminhos.ini settings file in the common D1 folder under Program Files, and falls back to
' fixed folders below Program Files when a key is empty. Module abbreviations pass through
' NomeModulo to become the key read or written in that section, so CaminhoModulo and
' SalvaCaminhoModulo agree on key names. ListaModulosInstalados uses MontaLista to load every key
' of that section and then probes each folder for an executable or DLL modules. Other helpers open
' the error log in Notepad, start the version manager or read its settings.
Namespace Util


    Public Class Paths

        ''' <summary>
        ''' Private, so the class cannot be instantiated and every member is called on the type.
        ''' </summary>
        Private Sub New()
        End Sub


#Region "METODOS PRIVATE"
        '===================================================================================================
        Private Shared Function ArquivoCaminhosIni() As String
            ' The settings file sits in the D1 common folder. For example, it is C:\Program
            ' Files\TELTALIX\D1\Comum\prCaminhos.ini when Program Files is C:\Program Files.
            Return CaminhoD1() & "prCaminhos.ini"
        End Function

        '===================================================================================================
        Private Shared Function CaminhoInternoD1() As String
            ' On a 32-bit process running on 64-bit Windows, SpecialFolder.ProgramFiles gives the
            ' x86 Program Files folder, so the D1 tree is looked for there. RevisaCaminho ensures
            ' a separator before the subfolder is appended.
            CaminhoInternoD1 = RevisaCaminho(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles))
            CaminhoInternoD1 = CaminhoInternoD1 & "TELTALIX\D1\"
        End Function
        '===================================================================================================
        Private Shared Function CaminhoInternoTELTALIX() As String
            CaminhoInternoTELTALIX = RevisaCaminho(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles))
            CaminhoInternoTELTALIX = CaminhoInternoTELTALIX & "TELTALIX\"
        End Function
        '===================================================================================================
        Private Shared Function RevisaCaminho(ByVal caminho As String) As String
            ' Adds a backslash only when the text is non-empty and does not already end in one.
            ' "C:\Dados" becomes "C:\Dados\", "C:\Dados\" is unchanged, and "" stays "". Nothing
            ' also passes through, because VB compares Nothing equal to "". Unconfigured settings
            ' therefore come back empty rather than as "\".
            If caminho <> "" AndAlso caminho.Substring(caminho.Length - 1, 1) <> "\" Then
                caminho = caminho & "\"
            End If
            RevisaCaminho = caminho
        End Function
        '===================================================================================================
        Private Shared Function NomeModulo(ByVal abreviatura As String) As String

            NomeModulo = ""
            Dim prefixoIni As String = ""
            ' Trim and ToUpper make the match ignore case and surrounding spaces. Case Else,
            ' however, returns the argument exactly as passed, so " abc " stays " abc ". A Nothing
            ' argument fails here with a NullReferenceException.
            Select Case abreviatura.Trim.ToUpper
                Case "GIDVEIC"
                    NomeModulo = "VEI"
                    prefixoIni = "GIDVEIC"
                ' Fallback keys do not always match the argument. GIDETRAN falls back to
                ' GIDDETRAN, and GIDCUR to GIDCURSOS.
                Case "GIDETRAN"
                    NomeModulo = "SOLDAREN"
                    prefixoIni = "GIDDETRAN"
                Case "GIDCUR"
                    NomeModulo = "CUR"
                    prefixoIni = "GIDCURSOS"
                Case "GIDCONS"
                    NomeModulo = "CONS"
                    prefixoIni = "GIDCONS"
                Case "GIDMTM"
                    NomeModulo = "MTM"
                    prefixoIni = "GIDMTM"
                Case "GIDHAB"
                    NomeModulo = "HAB"
                    prefixoIni = "GIDHAB"
                ' Cases that set no prefixoIni are never checked against the settings file.
                Case "TEMPORARIOS", "TEMP"
                    NomeModulo = "Temporarios"
                Case "GRUPOS"
                    NomeModulo = "Grupos"
                Case "DIVISAO1"
                    NomeModulo = "D1"
                Case "DIVISAO4"
                    NomeModulo = "D4"
                ' All three spellings become REPORTS, which CaminhoModulo routes to
                ' CaminhoRelatorios.
                Case "REPORT", "RELATORIOS", "RELATORIO"
                    NomeModulo = "REPORTS"
                Case Else
                    NomeModulo = abreviatura
            End Select

            'Se o registro não existir, utiliza o prefixo que havia sido reservado, desde que este tenha sido identificado. 
            'EXEMPLO: usar sempre o que foi passado até que o VEI, por exemplo, passe a se chamar GIDVEIC, que o leitor identificaria, caso não esteja configurado no INI
            If prefixoIni <> "" Then
                ' For example, "gidveic" maps to key VEI. If VEI is empty or absent in the
                ' section, the key GIDVEIC is used instead; otherwise VEI is kept.
                If ArquivoIni.Le("TELTALIXCaminhos", NomeModulo, ArquivoCaminhosIni(), "") = "" Then
                    NomeModulo = prefixoIni
                End If
            End If

        End Function

#End Region

#Region "PROPRIEDADES PUBLICAS"

        '===================================================================================================
        Public Shared Function CaminhoModulo(ByVal sProductName As String) As String
            ' For example, "GIDCUR" becomes CUR, or GIDCURSOS when CUR is empty. That key's value
            ' is read, and when it too is empty the default is Program Files\...\D1\ followed by
            ' the key and a backslash. The default folder therefore follows whichever key
            ' NomeModulo chose.
            Dim modulo As String = NomeModulo(sProductName)
            ' The comparison is case-sensitive. An argument spelled REPORTS is not in NomeModulo's
            ' list, so it reaches this branch only when passed in exactly that case.
            If modulo.Equals("REPORTS") Then
                Return CaminhoRelatorios()
            End If
            Return RevisaCaminho(ArquivoIni.Le("TELTALIXCaminhos", modulo, ArquivoCaminhosIni(), CaminhoInternoD1() & modulo & "\"))
        End Function
        '===================================================================================================
        Public Shared Function CaminhoServidorComponentes() As String
            ' The default is empty and RevisaCaminho leaves empty text alone, so callers get ""
            ' when the key is not set and must check for it.
            Return RevisaCaminho(ArquivoIni.Le("TELTALIXCaminhos", "SERVCOMP", Paths.ArquivoCaminhosIni(), ""))
        End Function
        '===================================================================================================
        Public Shared Function CaminhoAutomodulosLocais() As String
            ' Same pattern as CaminhoServidorComponentes with key AMLOCAL: "" when the key is not
            ' set.
            Return RevisaCaminho(ArquivoIni.Le("TELTALIXCaminhos", "AMLOCAL", Paths.ArquivoCaminhosIni(), ""))
        End Function
        '===================================================================================================
        Public Shared Function CaminhoAutomodulosRemotos() As String
            ' Key SERVDOTNET. Returns "" when the key is not set.
            Return RevisaCaminho(ArquivoIni.Le("TELTALIXCaminhos", "SERVDOTNET", Paths.ArquivoCaminhosIni(), ""))
        End Function
        '===================================================================================================
        Public Shared Function EnderecoServicosWeb() As String
            ' The base address of the web services when the settings file names one (key SERVWS).
            Return ArquivoIni.Le("TELTALIXCaminhos", "SERVWS", Paths.ArquivoCaminhosIni(), "")
        End Function
        '===================================================================================================
        Public Shared Function CaminhoComponentesCompartilhados() As String
            ' Built from fixed folders only. The settings file is not consulted.
            CaminhoComponentesCompartilhados = CaminhoD1() & "Componentes\"
        End Function
        '===================================================================================================
        Public Shared Function CaminhoD1() As String
            Return CaminhoInternoD1() & "Comum\"
        End Function
        '===================================================================================================
        Public Shared Function CaminhoD1(ByVal sArquivo As String) As String
            ' Plain concatenation onto a folder that already ends in a backslash, so sArquivo
            ' should be a bare name or relative path without a leading separator.
            Return CaminhoD1() & sArquivo
        End Function
        '===================================================================================================
        Public Shared Function CaminhoTELTALIX() As String
            Return CaminhoInternoTELTALIX() & "Comum\"
        End Function
        '===================================================================================================
        Public Shared Function CaminhoRelatorios() As String
            ' Falls back to D1\Comum\Relatorios\ when the REPORTS key is empty.
            Return RevisaCaminho(ArquivoIni.Le("TELTALIXCaminhos", "REPORTS", Paths.ArquivoCaminhosIni(), CaminhoD1() & "Relatorios\"))
        End Function
        '===================================================================================================
        Public Shared Function CaminhoAjuda() As String
            CaminhoAjuda = CaminhoD1() & "Ajuda\"
        End Function
        '===================================================================================================
        Public Shared Function CaminhoGVP() As String
            ' GVP is not read from the settings file; it always sits under the TELTALIX folder in
            ' Program Files.
            Return CaminhoInternoTELTALIX() & "GVP\"
        End Function
        '===================================================================================================
        Public Shared Function CaminhoTemporarios() As String
            Try
                ' GetTempPath already ends with a separator, so RevisaCaminho adds nothing there.
                ' The result is the user's temp folder plus PRTmp\.
                Dim tmp As String = RevisaCaminho(IO.Path.GetTempPath) & "PRTmp\"
                If Not IO.Directory.Exists(tmp) Then
                    ' Creating the folder on every call means callers can write into the returned
                    ' path without checking it first. Any failure is rethrown as a plain Exception
                    ' wrapping the original.
                    IO.Directory.CreateDirectory(tmp)
                End If
                Return tmp
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        '===================================================================================================
        Public Shared Function CaminhoTemporarios(ByVal arquivo As String) As String
            ' The folder is created if missing, but the file itself is not.
            Return CaminhoTemporarios() & arquivo
        End Function

#End Region


#Region "METODOS PUBLIC"

        '===================================================================================================
        Public Shared Sub SalvaCaminhoModulo(ByVal sModulo As String, ByVal sPath As String)
            ' Normalizing first keeps writes and CaminhoModulo reads on the same key. For example,
            ' saving for "GIDVEIC" while VEI is empty writes key GIDVEIC, which CaminhoModulo then
            ' also selects.
            sModulo = NomeModulo(sModulo)
            sPath = Trim(sPath)
            ' An empty name reaches Case Else and comes back empty, which raises this exception
            ' before anything is written.
            If sModulo = "" Then
                Throw New Exception("Módulo não informado ou não previsto!")
            End If
            ' The path is only trimmed. No trailing backslash is added here because the readers
            ' add it.
            ArquivoIni.Grava("TELTALIXCaminhos", sModulo, sPath, ArquivoCaminhosIni)
        End Sub

        '===================================================================================================
        Public Shared Sub AbreLogErros()
            Dim arquivo As String
            ' The log lives in D1\Comum\ under Program Files.
            arquivo = CaminhoD1() & "prgiderr.log"
            If System.IO.File.Exists(arquivo) Then
                Dim X As Integer
                ' The quotes keep paths with spaces intact. Shell returns once Notepad is started
                ' and does not wait for it.
                X = Shell("Notepad """ & arquivo & """", vbNormalFocus)
            Else
                Throw New Exception("LOG de Erros inexistente!")
            End If
        End Sub


        '===================================================================================================
        Public Shared Function ExecutaGVP() As Boolean
            Dim arquivo As String = CaminhoGVP() & "GVP.EXE"
            If System.IO.File.Exists(arquivo) Then
                ' Starts GVP.EXE with the argument 1 without waiting. The method either returns
                ' True or throws, so callers never receive False.
                Dim retVal As Integer = Shell("""" & arquivo & """ 1", vbNormalFocus)
                Return True
            Else
                Throw New Exception("Gerenciador de Versões não encontrado!" & vbCrLf & _
                                    "Verifique a existência do arquivo: " & vbCrLf & arquivo & vbCrLf & _
                                    "Em caso de dúvidas, contate a TELTALIX.")
            End If
        End Function

        '===================================================================================================
        ''' <summary>
        ''' Retorna lista de módulos executáveis (.EXE e .DLL) disponíveis nos caminhos
        ''' de módulos (arquivo prCaminhos.ini na D1).
        ''' </summary>
        ''' <returns>Retorna uma coleção de módulos (List of ModuloInfo)</returns>
        Public Shared Function ListaModulosInstalados() As List(Of ModuloInfo)

            ' Holds each folder already scanned for DLLs between "#" marks, for example
            ' "#C:\A\#C:\B\#". Each folder is searched only once, even when several keys point to
            ' it.
            Dim sModulosIgnorados As String = "#"

            Try
                Dim retorno As New List(Of ModuloInfo)
                Dim infoLoop As ModuloInfo

                Dim i As Integer
                Dim s As String
                Dim Caminhos(,) As String
                ReDim Caminhos(1, 0)
                MontaLista(Caminhos)

                ' Index 0 is the empty placeholder MontaLista leaves, so the loop starts at 1. An
                ' empty section gives UBound 0 and an empty list.
                For i = 1 To UBound(Caminhos, 2)
                    ' For key HAB with folder C:\App\HAB\, this checks for C:\App\HAB\HAB.exe. A
                    ' folder whose executable is found is not recorded as scanned, so another key
                    ' with the same folder may still trigger a DLL scan.
                    s = Caminhos(1, i) & Caminhos(0, i) & ".exe"
                    If System.IO.File.Exists(s) Then
                        infoLoop = New ModuloInfo
                        infoLoop.Nome = Caminhos(0, i) & ".exe"
                        infoLoop.Caminho = Caminhos(1, i)
                        infoLoop.Tipo = "Executável"
                        retorno.Add(infoLoop)
                    ElseIf Not sModulosIgnorados.Contains("#" & Caminhos(1, i) & "#") Then
                        'Cada caminho é pesquisado uma única vez
                        sModulosIgnorados = sModulosIgnorados & Caminhos(1, i) & "#"

                        ' Dir with a pattern starts a search and Dir() with no arguments returns
                        ' the next match, or "" when none are left. That search state is global to
                        ' the VB runtime, so no other Dir search may start inside this loop.
                        s = Dir(Caminhos(1, i) & "prp*.DLL")
                        Do While s <> ""
                            If InStr(UCase(s), ".DLL") > 0 Then
                                'Se encontrou um .dll, então adiciona a lista de módulos executáveis
                                s = Caminhos(1, i) & s
                                infoLoop = New ModuloInfo
                                ' Nome holds the full path for DLLs but only the file name for
                                ' executables. Callers must combine Caminho and Nome for
                                ' executables only.
                                infoLoop.Nome = s
                                infoLoop.Caminho = Caminhos(1, i)
                                infoLoop.Tipo = "PRSysGer"
                                retorno.Add(infoLoop)
                            End If
                            s = Dir()
                        Loop
                    End If
                Next

                Return retorno

            Catch ex As Exception
                ' Any failure, including one from MontaLista, is rethrown as a plain Exception
                ' with the original as InnerException.
                Throw New Exception(ex.Message, ex)
            End Try

        End Function
        '===================================================================================================
        Private Shared Sub MontaLista(ByRef sLista(,) As String)
            'Carrega os caminhos que estão no arquivo de INI para uma matriz
            Dim i As Integer
            Dim i1 As Integer, i2 As Integer
            Dim c As Long
            Dim s As String, s1 As String
            ' Row 0 holds key names and row 1 holds folders, one column per entry. ReDim Preserve
            ' can only grow the last dimension, which is why entries are columns.
            ReDim sLista(1, 0)
            sLista(0, 0) = ""
            sLista(1, 0) = ""
            c = 0
            ' The section text is parsed as key=value entries, each ended by a NUL character.
            s = ArquivoIni.LeSecao("TELTALIXCaminhos", Paths.ArquivoCaminhosIni)
            i1 = 1
            i2 = InStr(s, vbNullChar)
            Do While i2 > 0
                c = c + 1
                ReDim Preserve sLista(1, c)
                ' Takes the text from i1 up to, but not including, the next NUL.
                s1 = Mid$(s, i1, i2 - i1)
                i = InStr(s1, "=")
                ' Splits at the first "=", so a value containing "=" keeps it. An entry with no
                ' "=" leaves i at 0, and Left$ with length -1 raises an ArgumentException.
                sLista(0, c) = Left$(s1, i - 1)
                sLista(1, c) = Mid$(s1, i + 1)
                ' Adds a trailing backslash when missing. An empty value becomes "\", unlike
                ' RevisaCaminho, which leaves empty text alone.
                sLista(1, c) = sLista(1, c) & IIf(Right$(sLista(1, c), 1) = "\", "", "\")

                i1 = i2 + 1
                ' Parsing stops when no further NUL is found, so any text after the last NUL is
                ' not read.
                i2 = InStr(i1, s, vbNullChar)
            Loop
        End Sub
        '===================================================================================================
        Public Shared Function getNroMicroGVP() As Integer
            Dim arquivo As String = CaminhoGVP() & "GVP.ini"
            ' Val reads the leading number, so "12abc" gives 12 and text with no leading number,
            ' or a missing key with default "0", gives 0.
            Return Val(ArquivoIni.Le("CONFIG", "Micro", arquivo, "0"))
        End Function

#End Region


        ''' <summary>
        ''' One entry of ListaModulosInstalados. Caminho is the folder with a trailing backslash,
        ''' and Tipo is "Executável" or "PRSysGer" depending on which probe found it.
        ''' </summary>
        Public Class ModuloInfo
            Public Nome As String
            Public Caminho As String
            Public Tipo As String
        End Class

    End Class

End Namespace
