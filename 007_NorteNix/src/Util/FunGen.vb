' Shared helpers for a Windows Forms desktop application: error and notice dialogs, date, time and
' mask formatting, check digits, spelling numbers out in Portuguese words, icon building, Base64
' file round-trips, form display, and field enable/disable. Two pieces of shared state link most
' methods. The main MDI window registered with SetaMDI feeds the window titles, the form parenting
' and the wait-message display. A lazily created late-bound COM object receives the zip, log,
' web-page and file-version calls. LigaAmpulieta and DesligaAmpulieta must be called in pairs;
' they keep a nesting counter with a stack of messages. FinalizaObjetos clears both references at
' shutdown.
Imports System.IO
Imports NorteNix.Util.Forms
Imports NorteNix.Controls
Imports System.Xml.Serialization
Imports System.Xml
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.Compatibility

Namespace Util
''' <summary>
''' Only shared members are used; the private constructor below keeps the class from being
''' instantiated.
''' </summary>
Public Class FunGen
    ''' <summary>
    ''' Late-bound COM helper, created on first use by getFunGenVB6 and cleared by FinalizaObjetos.
    ''' </summary>
    Private Shared moFunGen As Object
    ''' <summary>
    ''' Main window registered through SetaMDI. While it is Nothing, every getter that depends on it
    ''' returns Nothing or an empty string.
    ''' </summary>
    Private Shared moMDI As Object = Nothing
    Private Shared miTeste As Integer = -1
    ''' <summary>
    ''' Bytes of available physical plus virtual memory, captured once by SetaMemoriaInicial.
    ''' </summary>
    Private Shared mlMemoriaInicial As ULong
    ''' <summary>
    ''' Current nesting depth of the wait cursor, from 0 up to LIMITE_MSGS_AMPULIETA.
    ''' </summary>
    Private Shared miAmpulieta As Integer = 0
    Private Const LIMITE_MSGS_AMPULIETA As Integer = 20
    ''' <summary>
    ''' One message per nesting level, at indexes 1 through 20. Index 0 is never written, because
    ''' the counter is incremented before it is stored.
    ''' </summary>
    Private Shared msMsgAmpulieta(LIMITE_MSGS_AMPULIETA) As String

    ''' <summary>
    ''' Frees the icon handle that Bitmap.GetHicon creates in MakeIcon.
    ''' </summary>
    Private Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean

    Private Sub New()
    End Sub

    'temporário, até publicar as camadas
    Shared Property TesteShared() As Integer
        Get
            ' Starts at -1 until some caller sets it.
            Return miTeste
        End Get
        Set(ByVal Value As Integer)
            miTeste = Value
        End Set
    End Property

    Friend Shared ReadOnly Property getMemoriaInicial() As ULong
        Get
            Return mlMemoriaInicial
        End Get
    End Property

    Friend Shared ReadOnly Property getFunGenVB6() As Object
        Get
            If moFunGen Is Nothing Then
                ' Created once through its ProgID and reused by every later call. The methods that
                ' forward to it are late-bound, so member names are resolved only at run time.
                moFunGen = CreateObject("PRD1LIBC.CFUNGEN")
            End If
            Return moFunGen
        End Get
    End Property

    Public Shared ReadOnly Property getMDI() As NorteNix.MDI.Forms.BaseMDI
        Get
            Return CType(moMDI, NorteNix.MDI.Forms.BaseMDI)
        End Get
    End Property

    Public Shared ReadOnly Property getInterface() As CInterface
        Get
            ' Each of these getters goes through getMDI, so all of them yield Nothing before
            ' SetaMDI runs or after FinalizaObjetos.
            If getMDI Is Nothing Then
                Return Nothing
            End If
            Return getMDI.objInterface
        End Get
    End Property

    Public Shared ReadOnly Property getManutAM() As MDI.Automodulos.ManutAM
        Get
            If getMDI Is Nothing Then
                Return Nothing
            End If
            Return getMDI.objManutAM
        End Get
    End Property

    Public Shared ReadOnly Property getPRP() As MDI.GeralPRP
        Get
            If getMDI Is Nothing Then
                Return Nothing
            End If
            Return getMDI.objPRP
        End Get
    End Property

    Public Shared ReadOnly Property getAppTitle() As String
        Get
            ' An empty string, not Nothing, lets getTituloJanelas concatenate safely. With no MDI
            ' the title becomes just " v.".
            If getPRP Is Nothing Then
                Return ""
            End If
            Return getPRP.AppTitle
        End Get
    End Property

    Public Shared ReadOnly Property getVersaoPRP() As String
        Get
            If getPRP Is Nothing Then
                Return ""
            End If
            Return getPRP.AppVersion
        End Get
    End Property

    Friend Shared Sub SetaMDI(ByVal mdi As NorteNix.MDI.Forms.BaseMDI)
        moMDI = mdi
    End Sub

    Friend Shared Sub SetaMemoriaInicial()
        Dim cInfo As New Microsoft.VisualBasic.Devices.ComputerInfo
        ' Both counters are in bytes, so the stored figure is their sum at the moment of the call.
        mlMemoriaInicial = cInfo.AvailablePhysicalMemory + cInfo.AvailableVirtualMemory
    End Sub

    Friend Shared Function getTituloJanelas() As String
        ' For example, title "X" and version "2.1" give "X v.2.1".
        Return getAppTitle & " v." & getVersaoPRP
    End Function

    Public Shared Sub TrataErro(ByVal ex As Exception)
        Dim asmFormAjuda As Reflection.Assembly
        Dim msgErro As String

        ' The caption adds, in parentheses, the Comments field of the file version of the assembly
        ' that called this method, which is not necessarily this one.
        msgErro = getTituloJanelas()
        asmFormAjuda = System.Reflection.Assembly.GetCallingAssembly
        msgErro = msgErro & " (" & FileVersionInfo.GetVersionInfo(asmFormAjuda.Location).Comments & ")"

        ' Forcing the counter to zero restores the normal cursor and closes any wait message
        ' before the error dialog appears.
        FunGen.DesligaAmpulieta(True)

        ' An alert-type StrException shows only its message. Other StrExceptions also pass the
        ' exception and its Detalhes, and any other exception passes the whole object. The
        ' AlertError instances are not referenced after construction.
        If TypeOf ex Is Exceptions.StrException Then
            If DirectCast(ex, Exceptions.StrException).Tipo = Exceptions.StrException.TipoMensagem.MsgAlerta Then
                Dim frmErro As New AlertError(msgErro, ex.Message.ToString)
            Else
                Dim frmErro As New AlertError(msgErro, ex.Message.ToString, ex, DirectCast(ex, Exceptions.StrException).Detalhes)
            End If
        Else
            Dim frmErro As New AlertError(msgErro, ex)
        End If
    End Sub

    Public Shared Sub TrataErro(ByVal sRotina As String, Optional ByRef oErro As Object = Nothing)
        Dim asmFormAjuda As Reflection.Assembly
        Dim msgErro As String

        msgErro = getTituloJanelas()
        asmFormAjuda = System.Reflection.Assembly.GetCallingAssembly
        msgErro = msgErro & " (" & FileVersionInfo.GetVersionInfo(asmFormAjuda.Location).Comments & ")"

        Try
            ' Without an object, or with one that is not an Exception, the error data comes from
            ' the VB Err object left by an On Error handler.
            If oErro Is Nothing Then
                Dim frmErro As New AlertError(msgErro, sRotina, Err.Number, Err.Description, Err.Source)
            Else
                If TypeOf oErro Is Exception Then
                    Dim frmErro As New AlertError(msgErro, sRotina, oErro)
                Else
                    Dim frmErro As New AlertError(msgErro, sRotina, Err.Number, Err.Description, Err.Source)
                End If
            End If
        Catch e As Exception
            ' A failure while building the dialog falls back to the Exception overload, with the
            ' caption built again.
            TrataErro(e)
        End Try
    End Sub

    Public Shared Function Zipar(ByVal sArqZip As String, _
                                 ByVal sArqPath() As String) As Boolean

        If sArqZip Is Nothing Then
            Throw New ArgumentException("Caminho do arquivo zip não pode ser nulo.")
        ElseIf sArqZip = String.Empty Then
            Throw New ArgumentException("Caminho do arquivo zip não pode ser branco.")
        End If

        If sArqPath Is Nothing Then
            Throw New ArgumentException("Lista de arquivos não pode ser nula.")
        End If


        Try
            Dim i As Integer
            Dim arq() As String

            ' The COM routine receives a 1-based list. A non-empty first entry means the array is
            ' 0-based, so it is copied one slot to the right: {"a","b"} becomes {Nothing,"a","b"}.
            ' An empty first entry means the list is already 1-based and is passed as it is. An
            ' empty array fails on sArqPath(0) and is rewrapped below.
            If sArqPath(0) <> String.Empty Then
                ReDim arq(sArqPath.Length)
                For i = 0 To sArqPath.Length - 1
                    arq(i + 1) = sArqPath(i)
                Next
            Else
                arq = sArqPath
            End If

            Return getFunGenVB6.Zipar(sArqZip, arq)
        Catch ex As Exception
            ' Wrapping keeps the original as InnerException but loses its specific type. The same
            ' pattern is repeated throughout the class.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Shared Sub AbrirPaginaInternet(ByVal sURL As String)
        AbrirPaginaInternet(sURL, True)
    End Sub

    Public Shared Sub AbrirPaginaInternet(ByVal sURL As String, ByVal bFontUnderline As Boolean)
        ' bFontUnderline is passed straight to the COM helper. The one-argument overload always
        ' sends True.
        getFunGenVB6.AbrirPaginaInternet(sURL, bFontUnderline)
    End Sub

    Public Shared Sub GravaLog(ByVal sMensagem As String, ByRef oERRO As Object)
        getFunGenVB6.gravalog(sMensagem, oERRO)
    End Sub

    Public Shared Sub GravaLog2(ByVal sRotina As String, _
                                ByVal vCodErro As Object, _
                                ByVal vDescrErro As Object, _
                                ByVal vOrigErro As Object)
        getFunGenVB6.gravalog2(sRotina, vCodErro, vDescrErro, vOrigErro)
    End Sub

    Public Shared Sub SetaAppSemMTM(ByVal bSemMTM As Boolean)
        getFunGenVB6.SetaAppSemMTM(bSemMTM)
    End Sub

    Public Shared Function CreateCAutoModulosOffLine()
        Return getFunGenVB6.CreateCAutoModulosOffLine
    End Function

    Public Shared Function FileVersion(ByVal sArquivo As String, Optional ByRef sNomeProduto As String = "") As Object
        Return getFunGenVB6.FileVersion(sArquivo, sNomeProduto)
    End Function

    Public Shared Sub Aviso(ByVal sMsg As String, Optional ByVal oControl As Object = Nothing)
        ' Without a registered MDI the caption falls back to the product name. The calling
        ' assembly's version comment is then appended, as in TrataErro.
        Dim sAviso As String = System.Windows.Forms.Application.ProductName
        If Not getMDI Is Nothing Then
            sAviso = getTituloJanelas()
        End If

        Dim asmFormAjuda As Reflection.Assembly
        asmFormAjuda = System.Reflection.Assembly.GetCallingAssembly
        sAviso = sAviso & " (" & FileVersionInfo.GetVersionInfo(asmFormAjuda.Location).Comments & ")"

        Dim alert As New AlertError(sAviso, sMsg)

        ' Focus moves back to the offending control, but only when it can accept it: visible and
        ' enabled.
        If Not oControl Is Nothing AndAlso TypeOf oControl Is Control Then
            Dim ctl As Control = DirectCast(oControl, Control)
            If ctl.Visible And ctl.Enabled Then
                ctl.Select()
            End If
        End If
    End Sub

    Public Shared Function ForData(ByVal samd As String, _
                                   Optional ByVal bDataVaziaSemBarras As Boolean = False) As String
        Dim sAno As String
        Dim sMes As String
        Dim sDia As String
        Dim sData As String

        Try
            ' The input is read as YYYYMMDD. Val drops non-digits, and the format pads to 8
            ' digits. Digits 1-4 become the last part, 5-6 the middle and 7-8 the first, so the
            ' output reads DD/MM/YYYY; the variable names do not match their contents.
            samd = Format(Val(samd), "00000000")
            sAno = Format(Val(samd.Substring(6, 2)), "00")
            sMes = Format(Val(samd.Substring(4, 2)), "00")
            sDia = Format(Val(samd.Substring(0, 4)), "0000")
            sData = sAno & "/" & sMes & "/" & sDia

            ' Any combination that IsDate rejects, such as "00/00/0000", becomes either ten spaces
            ' or the empty mask "  /  /    ", depending on bDataVaziaSemBarras.
            If Not IsDate(sData) Then
                If bDataVaziaSemBarras Then
                    sData = Space(10)
                Else
                    sData = "  /  /    "
                End If
            End If

            Return sData
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Shared Function ForHora(ByVal hms As String, Optional ByVal NoSeconds As Boolean = False) As String
        Dim sHora As String

        Try
            hms = Replace(hms, ":", "")

            If NoSeconds Then
                ' Input is cut to 4 or 6 digits. "@@@@" right-aligns it and pads with spaces on
                ' the left, and those spaces become zeros. For example, "930" becomes " 930", then
                ' "0930", then "09:30"; "9:30:15" gives "09:30:15". Spaces inside the input also
                ' turn into zeros.
                If hms.Length > 4 Then hms = hms.Substring(0, 4)
                hms = Replace(VB6.Format(hms, "@@@@"), " ", "0")
                sHora = hms.Substring(0, 2) & ":" & hms.Substring(2, 2)
            Else
                If hms.Length > 6 Then hms = hms.Substring(0, 6)
                hms = Replace(VB6.Format(hms, "@@@@@@"), " ", "0")
                sHora = hms.Substring(0, 2) & ":" & hms.Substring(2, 2) & ":" & hms.Substring(4, 2)
            End If

            Return sHora

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Shared Function ForSAMD(ByVal sData As String) As String
        ' Blank input, with or without slashes, maps to "00000000". Otherwise CDate parses with
        ' the current culture.
        If sData.Replace("/", "").Trim.Equals("") Then Return "00000000"
        ' Adding 10000 or 100 and dropping the first digit zero-pads each part. Month 3 gives 103,
        ' which becomes "03". Year, month and day are joined as YYYYMMDD, despite the variable
        ' names.
        Dim asAno As String = (CDate(sData).Year + 10000).ToString.Substring(1, 4)
        Dim sAno As String = (CDate(sData).Month + 100).ToString.Substring(1, 2)
        Dim sMes As String = (CDate(sData).Day + 100).ToString.Substring(1, 2)
        Return asAno + sAno + sMes
    End Function

    Public Shared Function DesignMode() As Boolean
        Try
            ' True only when the current process is named devenv, in any case. Any failure reading
            ' the process counts as False.
            If LCase(Diagnostics.Process.GetCurrentProcess().ProcessName) = "devenv" Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function ClonarObjeto(ByVal objOrigem As Object) As Object
        ' On Error Resume Next means a failed clone returns Nothing instead of throwing.
        On Error Resume Next
        Dim obj As Object = Nothing

        ClonarObjeto(obj, objOrigem)
        Return obj
    End Function

    Public Shared Function ClonarObjeto(ByRef objDestino As Object, ByVal objOrigem As Object) As Boolean
        On Error Resume Next

        ' A missing destination is created with the source type's parameterless constructor, so
        ' that the two type names then match and the property copy is used.
        If objDestino Is Nothing Then objDestino = Activator.CreateInstance(objOrigem.GetType)

        ' When the type names differ (compared ignoring case), the source is serialized to XML in
        ' memory and read back with a serializer for the destination type. This depends on the
        ' destination type accepting the XML the source type writes.
        If objDestino.GetType.FullName.ToUpper <> objOrigem.GetType.FullName.ToUpper Then
            Dim ms As New MemoryStream
            Dim w As XmlWriter
            Dim s As XmlSerializer
            Dim wSetting As New XmlWriterSettings

            wSetting.Indent = True
            w = XmlWriter.Create(ms, wSetting)
            s = New XmlSerializer(objOrigem.GetType)
            s.Serialize(w, objOrigem)
            w.Flush()

            s = Nothing
            s = New XmlSerializer(objDestino.GetType)
            ' The stream must be rewound after writing, otherwise the reader would start at the
            ' end and find nothing.
            ms.Position = 0
            Dim r As XmlReader = XmlReader.Create(ms)
            r.Read()
            objDestino = s.Deserialize(r)

        Else
            Dim aProps As System.Reflection.PropertyInfo()
            Dim iProp As Integer

            aProps = objOrigem.GetType.GetProperties
            For iProp = 0 To aProps.Length - 1
                ' With equal type names, every public property is read from the source and
                ' assigned to the destination by name. Properties that fail, such as read-only
                ' ones, are skipped silently because of On Error Resume Next.
                CallByName(objDestino, aProps(iProp).Name, CallType.Let, CallByName(objOrigem, aProps(iProp).Name, CallType.Get))
            Next
        End If

        ' This is reached even when steps above failed, so True does not confirm that anything was
        ' copied.
        Return True
    End Function

    Public Shared Function MakeIcon(ByVal img As Image, ByVal size As Integer, ByVal keepAspRatio As Boolean) As Icon
        Try
            'Make a new Bitmap object the size given.
            Dim bm As Bitmap = New Bitmap(size, size)


            ' Make a Graphics object from the Bitmap.
            Dim gr_dest As Graphics = Graphics.FromImage(bm)


            ' Draw the Image onto the Bitmap.
            Dim rx As Integer, ry As Integer, rw As Integer, rh As Integer
            ' The image is stretched to fill the square only when keepAspRatio is False and the
            ' image is already square. Every other case keeps the proportions and centres the
            ' image. For example, 200x100 at size 32 gives ratio 2, so rw=32, rh=16 and ry=8.
            If keepAspRatio = False And img.Height = img.Width Then
                rx = 0
                ry = 0
                rw = size
                rh = size
            Else
                Dim aspectRatio As Single = img.Width / img.Height
                If aspectRatio > 1 Then
                    rw = size
                    rh = size / aspectRatio
                    rx = 0
                    ry = (size - rh) / 2
                Else
                    rw = size * aspectRatio
                    rh = size
                    ry = 0
                    rx = (size - rw) / 2
                End If
            End If

            gr_dest.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            gr_dest.DrawImage(img, rx, ry, rw, rh)
            gr_dest.Flush()
            gr_dest.Dispose()
            ' Make an Icon from the Bitmap.
            Dim hIcon As IntPtr = bm.GetHicon()
            bm.Dispose()
            Dim icoTemp As Icon = Icon.FromHandle(hIcon)
            Dim ico As Icon = DirectCast(icoTemp.Clone(), Icon)
            icoTemp.Dispose()
            DestroyIcon(hIcon)
            Return ico

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    'Grava arquivo para uma string no formato base 64
    Public Shared Function ConvertFileToBase64(ByVal fileName As String) As String
        Try
            Dim file As String = ""
            ' A missing file returns an empty string rather than throwing.
            If My.Computer.FileSystem.FileExists(fileName) Then
                Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read)
                    Dim bytes As Byte()
                    Dim br As BinaryReader = New BinaryReader(fs)
                    ' The whole file is read into memory at once, so the file's length limits what
                    ' can be encoded.
                    bytes = br.ReadBytes(fs.Length)
                    file = Convert.ToBase64String(bytes)
                    br.Close()
                    fs.Close()
                End Using
            End If
            Return file

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    'Cria arquivo de uma string no formato base 64
    Public Shared Function ConvertFileFromBase64(ByVal codigoBinario As String, ByVal nomeArquivo As String) As Boolean
        Try
            Dim file As Byte() = Convert.FromBase64String(codigoBinario)
            ' CreateNew throws when the file already exists. That is why AbrirArquivo searches for
            ' a free name before calling this.
            Using arquivo As New FileStream(nomeArquivo, FileMode.CreateNew)
                arquivo.Write(file, 0, file.Length)
            End Using
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    Public Shared Sub MostraInfoPermissoes(ByVal objForm As System.Windows.Forms.Form)
        Dim frmAjuda As New MDI.Forms.Ajuda(objForm)
        FunGen.ShowForm(frmAjuda)
    End Sub


    Public Shared Sub SetaReadOnlyForm(ByRef oForm As System.Windows.Forms.Control)

        'PRD-5118

        Dim ctl As Object
        Try

            ' A TabControl is checked before the generic Control branch, because it is also a
            ' Control and would otherwise be recursed through Controls instead of TabPages.
            For Each ctl In oForm.Controls
                If TypeOf ctl Is System.Windows.Forms.TabControl Then
                    Dim tabCtrl As System.Windows.Forms.TabControl = DirectCast(ctl, System.Windows.Forms.TabControl)
                    For Each tb As System.Windows.Forms.TabPage In tabCtrl.TabPages
                        SetaReadOnlyForm(tb)
                    Next


                ElseIf TypeOf ctl Is IprReadOnly Or TypeOf ctl Is System.Windows.Forms.TextBoxBase Then
                    ' Late-bound: both IprReadOnly and TextBoxBase controls are expected to expose
                    ' a ReadOnly property.
                    ctl.ReadOnly = True
                ElseIf TypeOf ctl Is CheckBox Or TypeOf ctl Is RadioButton Or TypeOf ctl Is ComboBox Or TypeOf ctl Is System.Windows.Forms.UpDownBase Then
                    ctl.Enabled = False
                ElseIf TypeOf ctl Is System.Windows.Forms.Control Then
                    Dim ctlForm As Windows.Forms.Control = DirectCast(ctl, System.Windows.Forms.Control)
                    SetaReadOnlyForm(ctlForm)
                    ctl = ctlForm
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
        ctl = Nothing
    End Sub

    Public Shared Function strRight(ByVal s As String, ByVal i As Integer) As String
        ' The last i characters are returned; ("12345", 2) gives "45". When i is equal to or
        ' longer than the string, or the string is empty, the string comes back unchanged. A
        ' negative i makes Substring throw.
        If Not (i >= s.Length Or s.Length < 1) Then s = s.Substring(s.Length - i, i)
        Return s
    End Function

    Public Shared Function TiraMascara(ByVal sValor As String, Optional ByVal bNumerico As Boolean = True, Optional ByVal sMask As String = "") As String
        Dim cont As Short
        Try
            sValor = Trim(sValor)

            ' With no mask given, numeric values lose "," and ".", and others lose "&" and ":".
            ' For example, "1.234,56" becomes "123456".
            If sMask = "" Then
                If bNumerico Then
                    sMask = ",."
                Else
                    sMask = "&:"
                End If
            End If

            If bNumerico Then
                ' A blank numeric value becomes "0", so later numeric conversions of the result do
                ' not fail.
                If sValor = "" Then
                    sValor = "0"
                End If
            End If

            For cont = 0 To Len(sMask) - 1
                sValor = sValor.Replace(sMask.Substring(cont, 1), "")
            Next cont

            Return sValor
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Shared Sub ShowForm(ByVal janela As Object, Optional ByVal modal As Boolean = False)
        Try
            Dim frm As Form = DirectCast(janela, Form)

            'tratamento de formulário aberto
            If Not modal AndAlso _
                Application.OpenForms.Count > 0 AndAlso _
                Application.OpenForms(Application.OpenForms.Count - 1).Modal Then
                modal = True
            End If

            If modal Then
                frm.StartPosition = FormStartPosition.CenterScreen
                ' A form with an MdiParent cannot be shown with ShowDialog, so the parent is
                ' cleared first. The wait cursor is also forced off, because the modal dialog
                ' blocks the caller.
                frm.MdiParent = Nothing
                FunGen.DesligaAmpulieta(True)
                frm.ShowDialog()
            ElseIf getMDI Is Nothing Then
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowInTaskbar = True
                frm.Show()
                frm.Select()
            Else
                Try
                    ' pMdiVB6, when set, is used as the MDI parent instead of the registered
                    ' window itself.
                    If getMDI.pMdiVB6 Is Nothing Then
                        frm.MdiParent = getMDI
                    Else
                        frm.MdiParent = getMDI.pMdiVB6
                    End If

                    frm.StartPosition = FormStartPosition.WindowsDefaultLocation
                    frm.Show()
                    frm.Select()
                Catch ex As Exception
                    ' If attaching to the MDI or showing fails, the form is shown as a centred
                    ' modal dialog instead.
                    frm.StartPosition = FormStartPosition.CenterScreen
                    frm.ShowDialog()
                End Try
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 'CENTRALIZA FORMS
    ''' </summary>
    ''' <param name="frm">FORM</param>
    Public Shared Sub CentralizaForm(ByVal frm As Form, Optional ByVal bCentralizarScreen As Boolean = False)
        If bCentralizarScreen Or getMDI Is Nothing Then
            frm.StartPosition = FormStartPosition.CenterScreen
        Else
            frm.StartPosition = FormStartPosition.Manual
            ' The form is centred on the MDI's bounds. For example, MDI Left 100 and Width 800
            ' with a form 400 wide gives x = 100 + 200 = 300.
            frm.Location = New System.Drawing.Point(getMDI.Left + (getMDI.Width - frm.Width) / 2, getMDI.Top + (getMDI.Height - frm.Height) / 2)
        End If
    End Sub


    Public Shared Sub TrataAjuda(ByVal sTituloJanela As String)
        Dim frmAjuda As New MDI.Forms.Ajuda(sTituloJanela)
        FunGen.ShowForm(frmAjuda)
    End Sub

    'PEP1829
    Public Shared Function TiraAcentoTexto(ByVal sTexto As String) As String
        Dim sAux As String
        Dim sCarac As String

        Try
            sAux = ""
            ' Characters are mapped one at a time, so the result has the same length as the input.
            For Each c As Char In sTexto
                sCarac = c.ToString
                sAux = sAux & TiraAcento(sCarac)
            Next
            Return sAux
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Shared Function TiraAcento(ByVal sCaracter As String) As String
        Try
            ' Only the Latin-1 accented vowels and Ç, Ñ and Ý are mapped, in both cases. Any other
            ' character is returned unchanged.
            Select Case sCaracter
                Case "À", "Á", "Â", "Ã", "Ä", "Å"
                    Return "A"
                Case "È", "É", "Ê", "Ë"
                    Return "E"
                Case "Ì", "Í", "Î", "Ï"
                    Return "I"
                Case "Ò", "Ó", "Ô", "Õ", "Ö"
                    Return "O"
                Case "Ù", "Ú", "Û", "Ü"
                    Return "U"
                Case "Ç"
                    Return "C"
                Case "Ñ"
                    Return "N"
                Case "Ý"
                    Return "Y"
                Case "à", "á", "â", "ã", "ä", "å"
                    Return "a"
                Case "è", "é", "ê", "ë"
                    Return "e"
                Case "ì", "í", "î", "ï"
                    Return "i"
                Case "ò", "ó", "ô", "õ", "ö"
                    Return "o"
                Case "ù", "ú", "û", "ü"
                    Return "u"
                Case "ç"
                    Return "c"
                Case "ñ"
                    Return "n"
                Case "ý"
                    Return "y"
                Case Else
                    Return sCaracter
            End Select

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Friend Shared Function CalculaDigito10(ByVal sNumero As String) As Integer
        Try
            Dim iCalc As Integer
            Dim iDig As Integer ' Numero transitorio utilizado para calculo
            Dim iRemainde As Integer ' Numero transitorio utilizado para calculo
            Dim iTotal As Integer ' Total da soma de calculo
            Dim iFator As Integer ' Fator tipo de calculo
            ' Digits are read left to right with weights 1, 2, 1, 2 and so on. A product above 9
            ' is replaced by the sum of its two digits. For example, "123" gives 1+4+3 = 8,
            ' remainder 8, so the check digit is 2; "19" gives 1 plus 18→9, total 10, so the check
            ' digit is 0.
            iFator = 1
            ' Loop para multiplicacao do numero enviado
            For iDig = 1 To sNumero.Length
                ' A non-digit character makes Convert.ToInt32 throw, and the exception is
                ' rewrapped below.
                iCalc = Convert.ToInt32(Mid(sNumero, iDig, 1)) * iFator
                If iCalc > 9 Then
                    iCalc = Convert.ToInt32(Mid(iCalc.ToString, 1, 1)) + Convert.ToInt32(Mid(iCalc.ToString, 2, 1))
                End If
                ' Acumula total
                iTotal = iTotal + iCalc
                ' Alterna de 2 para 1 assim sucessivamente 
                If iFator = 1 Then
                    iFator = 2
                Else
                    iFator = 1
                End If
            Next iDig
            ' Calculo do resto
            iRemainde = iTotal Mod 10
            ' Calculo do resultado do digito
            If iRemainde = 10 Or iRemainde = 0 Then
                Return 0
            Else
                Return 10 - iRemainde
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Friend Shared Function CalculaDigito11(ByVal Numero) As Byte
        Try
            Dim Num As String
            Dim Pond As Short
            Dim Soma As Short
            Dim J As Short
            Dim Resto As Short

            Num = Trim(Numero)

            Soma = 0
            Pond = 2
            ' Digits are read right to left with weights 2 through 9, repeating. For example,
            ' "123" gives 3*2 + 2*3 + 1*4 = 16, 16 Mod 11 = 5, so the check digit is 6. Remainders
            ' 0 and 1 give 0.
            For J = Len(Num) To 1 Step -1
                Soma = Soma + (CDbl(Mid(Num, J, 1)) * Pond)
                Pond = Pond + 1
                If Pond > 9 Then
                    Pond = 2
                End If
            Next J
            Resto = Soma Mod 11
            If Resto < 2 Then
                Return 0
            Else
                Return 11 - Resto
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Shared Function Fcase(ByVal sTexto As String) As String
        Dim sAux As String = ""
        Dim saList() As String = sTexto.Split(" ".ToCharArray)
        Dim s As String
        For Each s In saList
            Select Case s
                ' Matching is case-sensitive. These connective words stay as they are, the
                ' acronyms on the next line are fully uppercased, and every other word gets an
                ' uppercase first letter. For example, "nota com cpf" becomes "Nota com CPF".
                Case "dos", "das", "para", "e/ou", "com", "nos", "nas", "por", "sem", "que", "qual"
                Case "srf/inss", "srf", "inss", "crv", "crlv", "crv/crlv", "gad-e", "cpf", "cnpj"
                    s = s.ToUpper
                ' Empty pieces from repeated spaces are kept, so the original spacing survives the
                ' join.
                Case ""
                Case Else
                    s = s.Substring(0, 1).ToUpper & s.Substring(1)
            End Select
            sAux = sAux & " " & s
        Next
        If sAux <> "" Then
            ' Drops the leading space added before the first word.
            sAux = sAux.Substring(1)
        End If
        Return sAux
    End Function

#Region "Funções PRD-4993 Historico"
    Public Shared Function HistoricoXmlToText(ByVal sXML As String) As String
        Dim nCabecalho As Xml.XmlNode
        Dim nLinha As XmlNode
        Dim aAttr As XmlAttribute
        Dim sCampo As String = ""
        Dim sAtributo As String = ""

        Dim xmlDoc As New Xml.XmlDocument
        ' Text after each `">` and before each `</cp>` is wrapped in CDATA, so field values
        ' containing characters that are special in XML still load.
        sXML = Replace(sXML, """>", """><![CDATA[")
        sXML = Replace(sXML, "</cp>", "]]></cp>")
        xmlDoc.LoadXml(sXML)
        Dim xmlRoot As XmlElement = xmlDoc.DocumentElement
        For Each nCabecalho In xmlRoot.ChildNodes
            ' Each child of the root that has a NOME attribute contributes "NOME:text". The
            ' entries are separated by "; ".
            For Each aAttr In nCabecalho.Attributes
                If aAttr.Name = "NOME" Then
                    If Len(Trim(sCampo)) > 0 Then
                        sCampo = sCampo & "; "
                    End If
                    sCampo = sCampo & aAttr.Value & ":"
                    sCampo = sCampo & nCabecalho.InnerText
                End If
            Next
            For Each nLinha In nCabecalho.ChildNodes
                If nLinha.NodeType = Xml.XmlNodeType.Element Then
                    For Each aAttr In nLinha.Attributes
                        If aAttr.Name = "NOME" Then
                            ' Inside a header, the first child starts a new "; NOME:" entry. Later
                            ' children are joined with ", " and repeat their NOME only when it
                            ' differs from the previous one. For example, two items named A and
                            ' one named B give "A:x, y, B:z".
                            If nLinha.PreviousSibling Is Nothing Then
                                If Len(Trim(sCampo)) > 0 Then
                                    sCampo = sCampo & "; "
                                End If
                                sCampo = sCampo & aAttr.Value & ":"
                            Else
                                sCampo = sCampo & ", "
                                If sAtributo <> aAttr.Value Then
                                    sCampo = sCampo & aAttr.Value & ":"
                                End If
                            End If
                            sAtributo = aAttr.Value
                            sCampo = sCampo & nLinha.InnerText
                        End If
                    Next
                End If
            Next
        Next
        Return sCampo
    End Function
#End Region

    'PEP-842 Replicar para produto 311
    Public Shared Sub HabilitaCampo(ByVal campo As Control)
        ' Each recognised kind is made editable, enabled and reachable with Tab. Any other control
        ' is only enabled and made a tab stop.
        If TypeOf campo Is prBaseText Then
            DirectCast(campo, prBaseText).ReadOnly = False
            DirectCast(campo, prBaseText).Enabled = True
            DirectCast(campo, prBaseText).TabStop = True
        ElseIf TypeOf campo Is prBaseCombo Then
            DirectCast(campo, prBaseCombo).ReadOnly = False
            DirectCast(campo, prBaseCombo).Enabled = True
            DirectCast(campo, prBaseCombo).TabStop = True
        ElseIf TypeOf campo Is TextBoxBase Then
            DirectCast(campo, TextBoxBase).ReadOnly = False
            DirectCast(campo, TextBoxBase).Enabled = True
            DirectCast(campo, TextBoxBase).TabStop = True
        Else
            campo.Enabled = True
            campo.TabStop = True
        End If
    End Sub

    'PEP-842 Replicar para produto 311
    Public Shared Sub DesabilitaCampo(ByVal campo As Control, Optional ByVal limpaCampo As Boolean = True)
        If TypeOf campo Is prBaseText Then
            DirectCast(campo, prBaseText).ReadOnly = True
            DirectCast(campo, prBaseText).Enabled = False
            DirectCast(campo, prBaseText).TabStop = False
            If limpaCampo Then DirectCast(campo, prBaseText).Text = ""
        ElseIf TypeOf campo Is prBaseCombo Then
            DirectCast(campo, prBaseCombo).ReadOnly = True
            DirectCast(campo, prBaseCombo).TabStop = False
            If limpaCampo Then DirectCast(campo, prBaseCombo).ListIndex = -1
        ElseIf TypeOf campo Is TextBoxBase Then
            DirectCast(campo, TextBoxBase).TabStop = False
            DirectCast(campo, TextBoxBase).ReadOnly = True
            If limpaCampo Then DirectCast(campo, TextBoxBase).Text = ""
        Else
            campo.Enabled = False
        End If
    End Sub

    Public Shared Sub SetaDefaultButton(ByVal btn As Object, ByVal [default] As Boolean)
        ' Plain Buttons go through the compatibility SetDefault, and IprButton uses its own
        ' method. Objects of any other type are ignored.
        If TypeOf btn Is Button Then
            Dim btnDefault As Button = DirectCast(btn, Button)
            VB6.SetDefault(btnDefault, [default])
        ElseIf TypeOf btn Is IprButton Then
            Dim btnDefault As IprButton = DirectCast(btn, IprButton)
            btnDefault.SetDefault([default])
        End If
    End Sub

    'Fecha os objetos que não foram fechados no MDI já que o Terminate não é utilizado no .NET
    Public Shared Sub FinalizaObjetos()
        If Not getMDI Is Nothing Then
            ' Once the MDI reference is cleared, its getters return Nothing again. The COM helper
            ' is dropped too and would be recreated by the next getFunGenVB6 call.
            getMDI.FinalizaObjetos()
            moMDI = Nothing
        End If

        moFunGen = Nothing
    End Sub

    Public Shared Sub LigaAmpulieta(Optional ByVal sMensagem As String = "Aguarde!", Optional ByVal bMostraCancTrans As Boolean = False)
        ' Each call pushes a nesting level. Past 20 the counter stays at 20, and neither the
        ' cursor nor the message is changed.
        miAmpulieta = miAmpulieta + 1
        If miAmpulieta > LIMITE_MSGS_AMPULIETA Then
            miAmpulieta = LIMITE_MSGS_AMPULIETA
        Else
            Cursor.Current = Cursors.WaitCursor
            msMsgAmpulieta(miAmpulieta) = sMensagem
            If Not getMDI Is Nothing Then
                ' The MDI shows the newest message, and the cancel-transaction option appears only
                ' when requested.
                getMDI.MsgEnviaRecebe(sMensagem)
                If bMostraCancTrans Then
                    getMDI.MostraCancelarTransacao(True)
                End If
            End If
        End If
    End Sub

    Public Shared Sub DesligaAmpulieta(Optional ByVal bForcaDefault As Boolean = False)
        ' Each call pops a level; bForcaDefault drops the counter straight to zero. At zero the
        ' normal cursor comes back and the MDI closes its message. Otherwise the message of the
        ' level now on top is shown again.
        miAmpulieta = miAmpulieta - 1
        If miAmpulieta < 0 Or bForcaDefault Then
            miAmpulieta = 0
        End If
        If miAmpulieta = 0 Then
            Cursor.Current = Cursors.Default
            If Not getMDI Is Nothing Then
                getMDI.FecharEnviaRecebe(bForcaDefault)
                getMDI.MostraCancelarTransacao(False)
            End If
        ElseIf Not getMDI Is Nothing Then
            getMDI.MsgEnviaRecebe(msMsgAmpulieta(miAmpulieta))
        End If
    End Sub

    Friend Shared Function AmpulietaLigada() As Boolean
        Return miAmpulieta > 0
    End Function

    'funcao oficial compatibiliza com a do server Teltalix.Dll.ListaCatalogo.ValidaValor.NumeroPorExtenso
    Public Shared Function NumeroPorExtenso(ByVal Valor As Double) As String
        Return NumeroPorExtenso(Valor, "", "")
    End Function

    Public Shared Function NumeroPorExtenso(ByVal Valor As Double, _
                                            ByVal MoedaPlural As String, _
                                            ByVal MoedaSingular As String) As String
        Try
            Dim sRetorno As String = ""

            Dim bEhNegativo As Boolean
            Dim msPExtenso As String = ""
            Dim iPExtenso As Integer = 0
            Dim iLenx As Integer = 0
            Dim sValor As String = ""

            Dim Centena As New List(Of String)
            Dim Dezena As New List(Of String)
            Dim Unidade As New List(Of String)
            Dim Classe1 As New List(Of String)
            Dim Classe2 As New List(Of String)

            bEhNegativo = (Valor < 0)

            ' The sign is kept apart so that the words are built from the absolute value. An exact
            ' zero returns an empty string.
            Valor = Math.Abs(CDec(Valor))

            If Valor = 0 Then
                Return sRetorno
            End If

            Unidade.AddRange(New String() {String.Empty,
                                           "um",
                                           "dois",
                                           "três",
                                           "quatro",
                                           "cinco",
                                           "seis",
                                           "sete",
                                           "oito",
                                           "nove",
                                           "dez",
                                           "onze",
                                           "doze",
                                           "treze",
                                           "quatorze",
                                           "quinze",
                                           "dezesseis",
                                           "dezessete",
                                           "dezoito",
                                           "dezenove"})

            Dezena.AddRange(New String() {String.Empty,
                                          String.Empty,
                                          "vinte",
                                          "trinta",
                                          "quarenta",
                                          "cinqüenta",
                                          "sessenta",
                                          "setenta",
                                          "oitenta",
                                          "noventa"})
            Centena.AddRange(New String() {String.Empty,
                                           "cento",
                                           "duzentos",
                                           "trezentos",
                                           "quatrocentos",
                                           "quinhentos",
                                           "seiscentos",
                                           "setecentos",
                                           "oitocentos",
                                           "novecentos"})
            Classe1.AddRange(New String() {String.Empty,
                                           " mil",
                                           " milhão",
                                           " bilhão",
                                           " trilhão",
                                           " quatrilhão"})
            Classe2.AddRange(New String() {String.Empty,
                                           " mil",
                                           " milhões",
                                           " bilhões",
                                           " trilhões",
                                           " quatrilhões"})

            ' The integer part is padded to 18 digits and read as six groups of three. The group
            ' starting at iLenx has the class index (18 - iLenx) \ 3, from 5 (quatrilhões) down to
            ' 0 (units).
            sValor = Int(Valor).ToString.PadLeft(18, "0"c)

            iLenx = 1
            Do While iLenx <= 18
                iPExtenso = Val(Mid(sValor, iLenx, 3))

                If iPExtenso <> 0 Then
                    ' A group of exactly 1 uses the singular class, as in "um mil" or "um milhão".
                    ' Exactly 100 is "cem". All others are built from the hundreds, then "e", then
                    ' a word below 20 or tens plus "e" plus units.
                    If iPExtenso = 1 Then
                        msPExtenso = "um" & Classe1((18 - iLenx) \ 3)
                    ElseIf iPExtenso = 100 Then
                        msPExtenso = "cem" & Classe2((18 - iLenx) \ 3)
                    Else
                        msPExtenso = Centena((iPExtenso \ 100))
                        iPExtenso = iPExtenso Mod 100
                        If iPExtenso <> 0 And msPExtenso <> String.Empty Then
                            msPExtenso = msPExtenso & " e "
                        End If
                        If iPExtenso < 20 Then
                            msPExtenso = msPExtenso & Unidade(iPExtenso)
                        Else
                            msPExtenso = msPExtenso & Dezena((iPExtenso \ 10))
                            iPExtenso = iPExtenso Mod 10
                            If iPExtenso <> 0 And msPExtenso <> String.Empty Then
                                msPExtenso = msPExtenso & " e "
                            End If
                            msPExtenso = msPExtenso & Unidade(iPExtenso)
                        End If
                        msPExtenso = msPExtenso & Classe2((18 - iLenx) \ 3)
                    End If
                    If msPExtenso <> String.Empty Then
                        If sRetorno <> String.Empty Then
                            iPExtenso = Val(Mid(sValor, iLenx, 3))
                            ' Before the last group, " e " is used when that group is below 100 or
                            ' a whole hundred, and ", " otherwise. For example, 1250 gives "um
                            ' mil" and "duzentos e cinqüenta", joined as "um mil, duzentos e
                            ' cinqüenta".
                            If iLenx = 16 And (iPExtenso < 100 Or iPExtenso Mod 100 = 0) Then
                                sRetorno = sRetorno & " e "
                            Else
                                sRetorno = sRetorno & ", "
                            End If
                        End If
                        sRetorno = sRetorno & msPExtenso
                    End If
                End If

                iLenx = iLenx + 3
            Loop

            If sRetorno <> String.Empty Then
                If bEhNegativo Then
                    sRetorno = "menos " & sRetorno
                End If

                If Not MoedaPlural = String.Empty Then
                    ' The currency names are appended only when a plural is given. The singular is
                    ' used when the integer part is exactly 1.
                    If Int(Valor) = 1 Then
                        sRetorno = sRetorno & " " & MoedaSingular
                    Else
                        sRetorno = sRetorno & " " & MoedaPlural
                    End If
                End If
            End If

            ' Adding 0.1 absorbs binary rounding. For example, (1.29 - 1) * 100 is
            ' 28.999999999999996, which becomes 29 instead of 28.
            iPExtenso = Int((Valor - Int(Valor)) * 100 + 0.1) ' respeitar padrão ZZ

            If iPExtenso <> 0 Then
                If Not MoedaPlural = String.Empty Then
                    ' The cents are spelled by a recursive call. A value below 100 has no
                    ' fraction, so the recursion stops there. For example, 1.5 with "reais"/"real"
                    ' gives "um real e cinqüenta centavos"; without a currency the fraction is in
                    ' "centésimos".
                    msPExtenso = NumeroPorExtenso(iPExtenso, "centavos", "centavo")
                Else
                    msPExtenso = NumeroPorExtenso(iPExtenso, "centésimos", "centésimo")
                End If
                If sRetorno <> String.Empty Then
                    sRetorno = sRetorno & " e "
                End If
                sRetorno = sRetorno & msPExtenso
            End If

            NumeroPorExtenso = sRetorno
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Shared Function ExisteProcessoArquivo(ByVal sNomeArquivo As String) As Boolean
        Try
            Dim oProcess As Process

            ' Returns True at the first process whose main window title contains the given name.
            For Each oProcess In Diagnostics.Process.GetProcesses()
                If oProcess.MainWindowTitle.Contains(sNomeArquivo) Then
                    oProcess.Refresh()
                    Return True
                End If
            Next

            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Shared Sub AbrirArquivo(ByVal codigoBase64 As Object, ByVal sNomeArquivo As String, ByVal bProcessoSincrono As Boolean)
        Try
            ' Only the file name is kept, placed directly after the temporary-folder path.
            sNomeArquivo = Paths.CaminhoTemporarios() & System.IO.Path.GetFileName(sNomeArquivo)
            Dim i As Integer = 1
            Dim sExtensao As String = System.IO.Path.GetExtension(sNomeArquivo)
            Dim sNomeBase As String = sNomeArquivo.Substring(0, sNomeArquivo.Length - sExtensao.Length)

            ' An existing name gets "~n" before the extension until a free name is found. For
            ' example, "rel.pdf" becomes "rel~1.pdf", then "rel~2.pdf". This avoids the CreateNew
            ' failure in ConvertFileFromBase64.
            While (My.Computer.FileSystem.FileExists(sNomeArquivo) = True)
                sNomeArquivo = sNomeBase & "~" & i & sExtensao
                i = i + 1
            End While

            ' With no content, nothing is written and nothing is opened.
            If codigoBase64 IsNot Nothing Then
                If ConvertFileFromBase64(codigoBase64.ToString, sNomeArquivo) Then
                    FunGen.IniciaProcessoArquivo(sNomeArquivo, bProcessoSincrono)
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Shared Sub AbrirArquivo(ByVal sCaminhoArquivo As String, ByVal bProcessoSincrono As Boolean)
        Try
            If Not My.Computer.FileSystem.FileExists(sCaminhoArquivo) Then
                ' The thrown message is rewrapped by the Catch below, so callers receive it as a
                ' plain Exception.
                Throw New Exception("O arquivo informado não existe.")
            Else
                FunGen.IniciaProcessoArquivo(sCaminhoArquivo, bProcessoSincrono)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Shared Sub IniciaProcessoArquivo(ByVal sCaminhoArquivo As String, ByVal bProcessoSincrono As Boolean)
        Try
            Dim oProcess As New Process
            Dim bExisteProcessoArquivo As Boolean = False

            ' Starting with only a file name opens the file in the application registered for its
            ' type. With bProcessoSincrono the caller blocks until that process ends, when a new
            ' process was started.
            oProcess.StartInfo.FileName = sCaminhoArquivo
            Dim bIniciado As Boolean = oProcess.Start()

            If bProcessoSincrono AndAlso bIniciado Then
                oProcess.WaitForExit()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
End Class
End Namespace
