' Loads and saves a PreferenciasED object as XML in a per-system file. The constructor stores the
' system name and the object to fill, a new default one unless supplied, and reads the file
' immediately. A successful read replaces the held object with the deserialized one, and getConfig
' returns whichever instance is current. SalvaPreferencias writes the current object to the same
' file name, and errors are rethrown wrapped with a Portuguese message.
Namespace MDI.Configuracoes

    Public Class ManutPref
        Private msSistema As String = ""
        Private moConfigED As PreferenciasED

        Sub New(ByVal sNomeSistema As String)
            Me.New(sNomeSistema, New PreferenciasED)
        End Sub

        ''' <summary>
        ''' Although the parameter is ByRef, loading replaces only the field, so the caller's
        ''' variable keeps the object it passed in.
        ''' </summary>
        Sub New(ByVal sNomeSistema As String, ByRef oConfigEDPersonalizada As PreferenciasED)
            msSistema = sNomeSistema
            moConfigED = oConfigEDPersonalizada
            CarregaPreferencias()
        End Sub

        Public ReadOnly Property getConfig() As PreferenciasED
            Get
                Return moConfigED
            End Get
        End Property
        Private ReadOnly Property NomeArquivo() As String
            Get
                ' For system "X" the file is NorteNix.X.Prefs.xml in the program's common folder (TELTALIX\D1\Comum).
                ' The separators are the system's own, so File.Exists finds it where "\" is not one.
                Return NorteNix.Util.Paths.CaminhoD1("NorteNix." & msSistema & ".Prefs.xml").Replace("\"c, System.IO.Path.DirectorySeparatorChar)
            End Get
        End Property
        Private Function VerificaExistenciaArquivo() As Boolean
            Try
                Return System.IO.File.Exists(NomeArquivo)

            Catch ex As Exception
                Throw New Exception("Erro na verificação da existência do arquivo de preferências", ex)
            End Try
        End Function

        ''' <summary>
        ''' A missing file also counts as empty, as does a zero-length one.
        ''' </summary>
        Private Function ArquivoVazio() As Boolean
            If VerificaExistenciaArquivo() Then
                Dim fileInfo As New System.IO.FileInfo(NomeArquivo)
                Return (fileInfo.Length <= 0)
            Else
                Return True
            End If
        End Function

        Public Function SalvaPreferencias() As Boolean
            Try
                ' The serializer is built from the runtime type, so a subclass passed to the
                ' constructor is written with its extra properties. The StreamWriter overwrites
                ' any existing file.
                Dim configXmlSerializer As New System.Xml.Serialization.XmlSerializer(Me.moConfigED.GetType)
                Using sw As New System.IO.StreamWriter(NomeArquivo)
                    configXmlSerializer.Serialize(sw, Me.moConfigED)
                End Using

                Return True

            Catch ex As Exception
                Throw New Exception("Erro no salvamento das preferências", ex)
            End Try
        End Function
        ''' <summary>
        ''' Returns False for a missing or zero-length file and leaves the current object untouched.
        ''' Returns True after replacing it.
        ''' </summary>
        Public Function CarregaPreferencias() As Boolean
            Dim sArquivo As String = ""
            Try
                sArquivo = NomeArquivo
                If VerificaExistenciaArquivo() Then
                    If ArquivoVazio() Then
                        Return False
                    End If

                    Dim configXmlSerializer As New System.Xml.Serialization.XmlSerializer(Me.moConfigED.GetType)
                    Using oStreamReader As New System.IO.StreamReader(sArquivo, System.Text.Encoding.UTF8)
                        Dim xmlDocCarregado As String = oStreamReader.ReadToEnd()
                        ' Plain text replacement, so files with ConfigED names still deserialize
                        ' into PreferenciasED. Any occurrence is renamed, including ones inside
                        ' values.
                        xmlDocCarregado = xmlDocCarregado.Replace("ConfigED", "PreferenciasED")
                        Dim byteCarregado As Byte() = System.Text.Encoding.GetEncoding("UTF-8").GetBytes(xmlDocCarregado)
                        ' Deserializes with the runtime type's serializer and then casts the
                        ' result to PreferenciasED.
                        Me.moConfigED = CType(configXmlSerializer.Deserialize(New System.IO.MemoryStream(byteCarregado)), PreferenciasED)
                    End Using
                    Return True
                Else
                    Return False
                End If

            Catch ex As Exception
                Throw New Exception("Erro na carga das preferências (arquivo '" & sArquivo & "')", ex)
            End Try
        End Function
    End Class
End Namespace
