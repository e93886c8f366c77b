' Declares the controls and private state of a Windows Forms form that shows vehicle data in
' labels grouped under a panel, with a tooltip component. Dispose releases the designer's
' component container before handing off to the base Form, and the Declarations region holds a
' vehicle list, an index, a string and several Boolean flags that other parts of the partial class
' read and set.
#Region "Option/Import area"
Option Strict On
Option Explicit On

Imports NorteNix.Util.Veiculos.ED
#End Region

Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class VeiculoSelecao

    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Components in the container are released only when Disposing is True, meaning Dispose was
    ''' called explicitly rather than by the finalizer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' The components field stays Nothing unless something creates the container, so this
            ' check avoids a NullReferenceException on Dispose.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths so the base Form still releases its window handle and child
        ' controls.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' ToolTip1 lacks WithEvents, so no Handles clause can attach to its events, unlike the labels
    ''' below.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The labels are Public WithEvents, so code outside the form can set their text and Handles
    ''' clauses can bind to their events.
    ''' </summary>
    Public WithEvents lblCarroceria As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents lblCMT As System.Windows.Forms.Label
    Public WithEvents _Label1_21 As System.Windows.Forms.Label
    Public WithEvents lblPBT As System.Windows.Forms.Label
    Public WithEvents _Label1_22 As System.Windows.Forms.Label
    Public WithEvents lblCapCarga As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents lblCapPass As System.Windows.Forms.Label
    Public WithEvents _Label1_20 As System.Windows.Forms.Label
    Public WithEvents lblCV As System.Windows.Forms.Label
    Public WithEvents _Label1_19 As System.Windows.Forms.Label
    Public WithEvents lblCilindradas As System.Windows.Forms.Label
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents lblMotor As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents lblCor As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents lblEspecie As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents lblCombustivel As System.Windows.Forms.Label
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents lblProcedencia As System.Windows.Forms.Label
    Public WithEvents lblLProcedencia As System.Windows.Forms.Label
    Public WithEvents lblAnoFabMod As System.Windows.Forms.Label
    Public WithEvents lblTipo As System.Windows.Forms.Label
    Public WithEvents lblMarca As System.Windows.Forms.Label
    Public WithEvents lblRENAVAM As System.Windows.Forms.Label
    Public WithEvents lblChassi As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents lblMunicEmplac As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents lblSitVeic As System.Windows.Forms.Label
    Public WithEvents _Label1_24 As System.Windows.Forms.Label
    Public WithEvents lblCategoria As System.Windows.Forms.Label
    Public WithEvents lblLPlacaQuente As System.Windows.Forms.Label
    Public WithEvents lblPlacaQuente As System.Windows.Forms.Label
    ''' <summary>
    ''' The panel is declared alongside the labels it groups, and it is released with the rest of
    ''' the form.
    ''' </summary>
    Public WithEvents _fmInfoVei_1 As System.Windows.Forms.Panel
    Public WithEvents lblLUltimaAtualizacao As System.Windows.Forms.Label
    Public WithEvents lblUltimaAtualizacao As System.Windows.Forms.Label
    Public WithEvents lblAviso As System.Windows.Forms.Label
#End Region

#Region "Declarations"
    ''' <summary>
    ''' This stays Nothing until some code assigns a ListaVeiculoED to it.
    ''' </summary>
    Private moVeiculos As ListaVeiculoED
    Private mbOK As Boolean
    ''' <summary>
    ''' As a Short, miIndice holds values from -32768 to 32767 and starts at 0.
    ''' </summary>
    Private miIndice As Short
    Private msSequencia As String
    Private mbComNavegacao As Boolean
    Private mbAceitaNaoExistente As Boolean
    Private mbLocalizarPlacasEspeciais As Boolean
    Private mbLocalizarSoEmCirculacao As Boolean
    ''' <summary>
    ''' Every Boolean flag here starts as False until some code sets it.
    ''' </summary>
    Private mbExecEvento As Boolean

#End Region

End Class
End Namespace
