' Stand-in for the Infragistics chart (UltraChart), written from BabyMonitor's callers:
' the series a composite chart layer draws, bound to a DataTable by column names or given points.
Imports System.Collections.Generic
Imports Infragistics.UltraChart.Resources.Appearance

Namespace Infragistics.UltraChart.Data.Series

    Public Interface ISeries
        Property Label As String
        ReadOnly Property PEs As List(Of PaintElement)
    End Interface

End Namespace

Namespace Infragistics.UltraChart.Resources.Appearance

    Public Class NumericDataPoint
        Public Sub New(ByVal value As Double, ByVal label As String, ByVal empty As Boolean)
            Me.Value = value
            Me.Label = label
            Me.Empty = empty
        End Sub

        Public Property Value As Double
        Public Property Label As String
        Public Property Empty As Boolean
    End Class

    Public Class NumericSeriesData
        ' A DataTable (its DefaultView order is drawn), DataView or DataSet (first table).
        Public Property DataSource As Object
        Public Property LabelColumn As String = ""
        Public Property ValueColumn As String = ""
    End Class

    Public Class XYSeriesData
        Public Property DataSource As Object
        Public Property ValueXColumn As String = ""
        Public Property ValueYColumn As String = ""
    End Class

    ' Values with a label each; drawn from Data when it has a DataSource, else from Points.
    Public Class NumericSeries
        Implements Infragistics.UltraChart.Data.Series.ISeries

        Public Property Label As String = "" Implements Infragistics.UltraChart.Data.Series.ISeries.Label
        Public ReadOnly Property PEs As New List(Of PaintElement) Implements Infragistics.UltraChart.Data.Series.ISeries.PEs
        Public Property Key As String = ""
        Public ReadOnly Property Data As New NumericSeriesData
        Public ReadOnly Property Points As New List(Of NumericDataPoint)
    End Class

    ' Points with a numeric X and Y, read from Data.DataSource.
    Public Class XYSeries
        Implements Infragistics.UltraChart.Data.Series.ISeries

        Public Property Label As String = "" Implements Infragistics.UltraChart.Data.Series.ISeries.Label
        Public ReadOnly Property PEs As New List(Of PaintElement) Implements Infragistics.UltraChart.Data.Series.ISeries.PEs
        Public ReadOnly Property Data As New XYSeriesData
    End Class

End Namespace
