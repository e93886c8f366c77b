Imports System.Runtime.Serialization.Json
Imports System.Text
Imports System.IO

''' <summary>
''' Provide JSON utils
''' </summary>
''' <remarks></remarks>
Friend Class JsonUtil
    ''' <summary>
    ''' Serialize a contract from some object
    ''' </summary>
    ''' <param name="contrato">Object to serialize</param>
    ''' <returns>String - Contract serialized as JSON</returns>
    ''' <remarks></remarks>
    Friend Shared Function Serializar(contrato As Object) As String
        ' The serializer is built from the runtime type, so a derived object is written with its
        ' own members rather than those of the declared type.
        Dim serializer As New DataContractJsonSerializer(contrato.GetType)
        Using ms As New MemoryStream()
            serializer.WriteObject(ms, contrato)
            ' Rewind before reading, or the reader starts at the end of the stream and returns an
            ' empty string.
            ms.Position = 0

            ' Convert stream into string
            Using objReader As New StreamReader(ms)
                Return objReader.ReadToEnd()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Deserialize JSON as a object of type
    ''' </summary>
    ''' <typeparam name="T"></typeparam>
    ''' <param name="str">Contract to deserialize as JSON format</param>
    ''' <param name="encode">Encoding of data. This it only to configure Encoding.GetEncoding().GetBytes()</param>
    ''' <returns>Object of Type informed</returns>
    ''' <remarks></remarks>
    Friend Shared Function Deserializar(Of T)(str As String, encode As String) As T
        Dim serializer As New DataContractJsonSerializer(GetType(T))

        ' encode must name the encoding the text arrived in, such as "iso-8859-1" here. An unknown
        ' name throws before parsing.
        Using ms As New MemoryStream(Encoding.GetEncoding(encode).GetBytes(str))
            Return Convert.ChangeType(serializer.ReadObject(ms), GetType(T))
        End Using
    End Function

End Class
