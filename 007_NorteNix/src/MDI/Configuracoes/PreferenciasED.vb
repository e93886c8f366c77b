' Holds the user preferences that ManutPref saves and loads as XML. They cover offline mode, web
' services location, automodule folder, main window state and bounds, history size, several
' display switches, and two sets of printer settings. Each public read/write property wraps a
' private field with its own default. XmlSerializer works through these public properties, so an
' element missing from the file leaves the default in place. The window bounds defaults are
' computed from the primary screen's working area each time an instance is constructed.
Imports System.Windows.Forms
Namespace MDI.Configuracoes


    Public Class PreferenciasED
        ''' <summary>
        ''' Default 2 applies whenever the loaded file has no AmbienteOffline element. Being a Byte,
        ''' the value ranges from 0 to 255.
        ''' </summary>
        Private miAmbienteOffline As Byte = 2
        ''' <summary>
        ''' This class keeps the bracketed text literally; nothing in this class substitutes it.
        ''' </summary>
        Private msLocalizacaoWebServices As String = "http://servidor.example:[porta]"
        Private msCaminhoAutomodulos As String = "[program files]\teltalix\caf"

        Public Property AmbienteOffline() As Byte
            Get
                Return miAmbienteOffline
            End Get
            Set(ByVal iValue As Byte)
                Me.miAmbienteOffline = iValue
            End Set
        End Property


        Public Property LocalizacaoWebServices() As String
            Get
                Return msLocalizacaoWebServices
            End Get
            Set(ByVal sValue As String)
                Me.msLocalizacaoWebServices = sValue
            End Set
        End Property


        Public Property CaminhoAutomodulos() As String
            Get
                Return msCaminhoAutomodulos
            End Get
            Set(ByVal sValue As String)
                Me.msCaminhoAutomodulos = sValue
            End Set
        End Property

        ''' <summary>
        ''' The main window starts Normal unless a saved state says otherwise.
        ''' </summary>
        Private mfMdiState As FormWindowState = FormWindowState.Normal

        Public Property MdiState() As FormWindowState
            Get
                Return mfMdiState
            End Get
            Set(ByVal sValue As FormWindowState)
                Me.mfMdiState = sValue
            End Set
        End Property


        ''' <summary>
        ''' 60% of the working area width, computed as a Double and rounded to Integer on
        ''' assignment. For example, 1366 gives 819.6, which rounds to 820.
        ''' </summary>
        Private mfMdiWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width * 0.6

        Public Property MdiWidth() As Integer
            Get
                Return mfMdiWidth
            End Get
            Set(ByVal sValue As Integer)
                Me.mfMdiWidth = sValue
            End Set
        End Property

        ''' <summary>
        ''' 60% of the working area height; for example, 768 gives 460.8, which rounds to 461.
        ''' </summary>
        Private mfMdiHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height * 0.6

        Public Property MdiHeight() As Integer
            Get
                Return mfMdiHeight
            End Get
            Set(ByVal sValue As Integer)
                Me.mfMdiHeight = sValue
            End Set
        End Property

        ''' <summary>
        ''' 10% of the working area width; for example, 1366 gives 136.6, which rounds to 137.
        ''' </summary>
        Private mfMdiLeft As Integer = Screen.PrimaryScreen.WorkingArea.Width * 0.1

        Public Property MdiLeft() As Integer
            Get
                Return mfMdiLeft
            End Get
            Set(ByVal sValue As Integer)
                Me.mfMdiLeft = sValue
            End Set
        End Property

        ''' <summary>
        ''' 10% of the working area height; for example, 768 gives 76.8, which rounds to 77.
        ''' </summary>
        Private mfMdiTop As Integer = Screen.PrimaryScreen.WorkingArea.Height * 0.1

        Public Property MdiTop() As Integer
            Get
                Return mfMdiTop
            End Get
            Set(ByVal sValue As Integer)
                Me.mfMdiTop = sValue
            End Set
        End Property

        ''' <summary>
        ''' No initializer, so the value is 0 unless the file supplies one.
        ''' </summary>
        Private miComboQtdItensHistorico As Short

        Public Property ComboQtdItensHistorico() As Short
            Get
                Return miComboQtdItensHistorico
            End Get
            Set(ByVal value As Short)
                miComboQtdItensHistorico = value
            End Set
        End Property
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Private mbForcarShowInfoMousePRList As Boolean

        Public Property ForcarShowInfoMousePRList() As Boolean
            Get
                Return mbForcarShowInfoMousePRList
            End Get
            Set(ByVal value As Boolean)
                mbForcarShowInfoMousePRList = value
            End Set
        End Property

#Region "Impressão de laudos"


        ''' <summary>
        ''' This group and the PDF group below each hold a name, driver, port and network flag. All
        ''' strings default to empty and all flags to False.
        ''' </summary>
        Private mbImpPreview As Boolean = False

        Public Property ImpPreview() As Boolean
            Get
                Return mbImpPreview
            End Get
            Set(ByVal sValue As Boolean)
                Me.mbImpPreview = sValue
            End Set
        End Property

        Private mbMenorArea As Boolean = False

        Public Property MenorArea() As Boolean
            Get
                Return mbMenorArea
            End Get
            Set(ByVal sValue As Boolean)
                Me.mbMenorArea = sValue
            End Set
        End Property


        ''' <summary>
        ''' The XML element is named after the property, ImpNome, not after this field.
        ''' </summary>
        Private msImpDeviceID As String = ""

        Public Property ImpNome() As String
            Get
                Return msImpDeviceID
            End Get
            Set(ByVal sValue As String)
                Me.msImpDeviceID = sValue
            End Set
        End Property

        Private msImpDriver As String = ""

        Public Property ImpDriver() As String
            Get
                Return msImpDriver
            End Get
            Set(ByVal sValue As String)
                Me.msImpDriver = sValue
            End Set
        End Property

        Private msImpPorta As String = ""

        Public Property ImpPorta() As String
            Get
                Return msImpPorta
            End Get
            Set(ByVal sValue As String)
                Me.msImpPorta = sValue
            End Set
        End Property

        Private mbImpRede As Boolean = False

        Public Property ImpRede() As Boolean
            Get
                Return mbImpRede
            End Get
            Set(ByVal sValue As Boolean)
                Me.mbImpRede = sValue
            End Set
        End Property


        ''' <summary>
        ''' A second printer, kept separately from the one above, with the same four settings.
        ''' </summary>
        Private msImpDeviceIDPDF As String = ""

        Public Property ImpNomePDF() As String
            Get
                Return msImpDeviceIDPDF
            End Get
            Set(ByVal sValue As String)
                Me.msImpDeviceIDPDF = sValue
            End Set
        End Property

        Private msImpDriverPDF As String = ""

        Public Property ImpDriverPDF() As String
            Get
                Return msImpDriverPDF
            End Get
            Set(ByVal sValue As String)
                Me.msImpDriverPDF = sValue
            End Set
        End Property

        Private msImpPortaPDF As String = ""

        Public Property ImpPortaPDF() As String
            Get
                Return msImpPortaPDF
            End Get
            Set(ByVal sValue As String)
                Me.msImpPortaPDF = sValue
            End Set
        End Property

        Private mbImpRedePDF As Boolean = False

        Public Property ImpRedePDF() As Boolean
            Get
                Return mbImpRedePDF
            End Get
            Set(ByVal sValue As Boolean)
                Me.mbImpRedePDF = sValue
            End Set
        End Property

#End Region 'impressão de laudos

        ''' <summary>
        ''' Defaults to True, unlike the other switches in this class.
        ''' </summary>
        Private mbForcarBotoesItensMenu As Boolean = True
        Public Property ForcarBotoesItensMenu() As Boolean
            Get
                Return mbForcarBotoesItensMenu
            End Get
            Set(ByVal sValue As Boolean)
                Me.mbForcarBotoesItensMenu = sValue
            End Set
        End Property
        Private mbNaoAutoOcultarPainelCriterios As Boolean = False
        Public Property NaoAutoOcultarPainelCriterios() As Boolean
            Get
                Return mbNaoAutoOcultarPainelCriterios
            End Get
            Set(ByVal value As Boolean)
                mbNaoAutoOcultarPainelCriterios = value
            End Set
        End Property

        ''' <summary>
        ''' No initializer, so the value is False until the file sets it.
        ''' </summary>
        Private mbMostrarTransacoes As Boolean

        Public Property MostrarTransacoes() As Boolean
            Get
                Return mbMostrarTransacoes
            End Get
            Set(ByVal value As Boolean)
                mbMostrarTransacoes = value
            End Set
        End Property


    End Class

End Namespace
