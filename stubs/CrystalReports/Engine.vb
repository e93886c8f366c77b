' Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports runtime): ReportDocument,
' ReportClass and the section/parameter collections that generated report classes use. Written
' from PRACDVRPT (RelAvaliacaoNotaFiscal.Designer.vb, Geral.vb, Modulo.vb, FrmRelDesmonte*.vb).
' A report here has no layout: it keeps the DataSet and the parameter values it is given, and
' CrystalReportViewer shows them.
Imports System.ComponentModel
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private mDados As DataSet
        Private ReadOnly mReportDefinition As New ReportDefinition
        Private ReadOnly mDataDefinition As New DataDefinition

        ''' <summary>The data the report shows.</summary>
        Public Sub SetDataSource(ByVal dataSet As DataSet)
            mDados = dataSet
        End Sub

        ''' <summary>Sets (or adds) the parameter of that name.</summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            mDataDefinition.ParameterFields.Definir(name, val)
        End Sub

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return mReportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return mDataDefinition
            End Get
        End Property

        Friend ReadOnly Property Dados() As DataSet
            Get
                Return mDados
            End Get
        End Property

    End Class

    ''' <summary>Base of the strongly typed report classes generated for each .rpt.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    ''' <summary>The report's sections by position (a section exists once it is asked for).</summary>
    Public Class Sections
        Private ReadOnly mItens As New List(Of Section)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While mItens.Count <= index
                    mItens.Add(New Section)
                End While
                Return mItens(index)
            End Get
        End Property
    End Class

    Public Class Section
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
    End Class

    ''' <summary>The report's parameters, in the order they were first set.</summary>
    Public Class ParameterFieldDefinitions
        Implements IEnumerable(Of ParameterFieldDefinition)

        Private ReadOnly mItens As New List(Of ParameterFieldDefinition)

        Default Public ReadOnly Property Item(ByVal index As Integer) As ParameterFieldDefinition
            Get
                Return mItens(index)
            End Get
        End Property

        Friend Sub Definir(ByVal name As String, ByVal val As Object)
            Dim p As ParameterFieldDefinition = mItens.Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
            If p Is Nothing Then
                p = New ParameterFieldDefinition(name)
                mItens.Add(p)
            End If
            p.CurrentValue = val
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ParameterFieldDefinition) Implements IEnumerable(Of ParameterFieldDefinition).GetEnumerator
            Return mItens.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mItens.GetEnumerator()
        End Function
    End Class

    Public Class ParameterFieldDefinition
        Implements CrystalDecisions.Shared.IParameterField

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String Implements CrystalDecisions.Shared.IParameterField.Name
        Public Property CurrentValue As Object
    End Class

End Namespace
