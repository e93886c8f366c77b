' Stand-in for System.Management (WMI), whose Mono copy throws NotImplementedException. Written from
' its callers in NorteNix: MDI/Forms/Preferencias.vb (the printers, "SELECT * FROM Win32_Printer")
' and Util/Credenciamento/Parametros.vb (a disk, "win32_logicaldisk.deviceid=""C:"""). Only those
' two classes, with what the machine gives: the printers from System.Drawing.Printing.PrinterSettings,
' the disks from System.IO.DriveInfo. A property the machine doesn't give (a disk's
' VolumeSerialNumber) is not found, as WMI answers for a property it doesn't have.
Imports System.Drawing.Printing

Namespace System.Management

    ''' <summary>A query "SELECT * FROM class": every instance of the class.</summary>
    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private ReadOnly msClasse As String

        Public Sub New(ByVal queryString As String)
            msClasse = queryString.Substring(queryString.ToUpper.IndexOf(" FROM ") + 6).Trim
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection(ManagementObject.Instancias(msClasse))
        End Function

        ''' <summary>Nothing to release: the stand-in holds no handle.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable, IDisposable

        Private ReadOnly moObjetos As List(Of ManagementObject)

        Friend Sub New(ByVal oObjetos As List(Of ManagementObject))
            moObjetos = oObjetos
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return moObjetos.GetEnumerator
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    ''' <summary>An instance of a class, by its properties; New(path) names one by its key, Get reads it.</summary>
    Public Class ManagementObject

        Private ReadOnly msCaminho As String
        Private moPropriedades As Dictionary(Of String, Object)

        ''' <summary>The path "class.key=""value""" of the instance.</summary>
        Public Sub New(ByVal path As String)
            msCaminho = path
        End Sub

        Private Sub New(ByVal oPropriedades As Dictionary(Of String, Object))
            moPropriedades = oPropriedades
        End Sub

        ''' <summary>Reads the instance the path names; fails when the machine has none.</summary>
        Public Sub [Get]()
            Dim iPonto As Integer = msCaminho.IndexOf("."c)
            Dim sChave() As String = msCaminho.Substring(iPonto + 1).Split("="c)
            Dim sValor As String = sChave(1).Trim(""""c)
            moPropriedades = Instancias(msCaminho.Substring(0, iPonto)).Select(Function(o) o.moPropriedades).
                FirstOrDefault(Function(p) String.Equals(CStr(p(sChave(0))), sValor, StringComparison.OrdinalIgnoreCase))
            If moPropriedades Is Nothing Then Throw New Exception("Not found")
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                If moPropriedades Is Nothing OrElse Not moPropriedades.ContainsKey(propertyName) Then Throw New Exception("Not found")
                Return moPropriedades(propertyName)
            End Get
        End Property

        ''' <summary>The instances of Win32_Printer or Win32_LogicalDisk the machine has.</summary>
        Friend Shared Function Instancias(ByVal sClasse As String) As List(Of ManagementObject)
            Dim oLista As New List(Of ManagementObject)
            Select Case sClasse.ToUpper
                Case "WIN32_PRINTER"
                    For Each sNome As String In PrinterSettings.InstalledPrinters
                        ' A printer shared by another machine is named \\machine\printer.
                        Dim bRede As Boolean = sNome.StartsWith("\\")
                        oLista.Add(New ManagementObject(New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {
                            {"DeviceID", sNome}, {"DriverName", ""}, {"PortName", ""}, {"Network", bRede}, {"Local", Not bRede}}))
                    Next
                Case "WIN32_LOGICALDISK"
                    For Each oDisco As IO.DriveInfo In IO.DriveInfo.GetDrives
                        oLista.Add(New ManagementObject(New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {
                            {"DeviceID", oDisco.Name.TrimEnd("\"c)}}))
                    Next
                Case Else
                    Throw New Exception("Invalid class")
            End Select
            Return oLista
        End Function

    End Class

End Namespace
