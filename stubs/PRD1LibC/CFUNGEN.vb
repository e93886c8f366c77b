' Stand-in for PRD1LIBC.CFUNGEN (VB6 library): general helpers. Written from its caller NorteNix
' Util/FunGen.vb; only the members the program reaches (SetaAppSemMTM at start, gravalog2 from the
' address lookups). The log is the program's error log, TELTALIX\D1\Comum\prgiderr.log, which
' NorteNix Paths.AbreLogErros opens.
Imports System.Runtime.InteropServices

<ProgId("PRD1LIBC.CFUNGEN")>
Public Class CFUNGEN

    ''' <summary>True when the program runs without the session module (MTM).</summary>
    Public Shared Property AppSemMTM As Boolean = False

    Public Sub SetaAppSemMTM(ByVal bSemMTM As Boolean)
        AppSemMTM = bSemMTM
    End Sub

    ''' <summary>Appends one line to the error log: time, routine, error code, description and source.</summary>
    Public Sub gravalog2(ByVal sRotina As String, ByVal vCodErro As Object, ByVal vDescrErro As Object, ByVal vOrigErro As Object)
        Dim sArquivo As String = Configuracao.CaminhoD1("prgiderr.log")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(sArquivo)))
        IO.File.AppendAllText(sArquivo, Format(Now, "dd/MM/yyyy HH:mm:ss") & vbTab & sRotina & vbTab & CStr(vCodErro) & vbTab &
                              CStr(vDescrErro) & vbTab & CStr(vOrigErro) & vbCrLf)
    End Sub

End Class
