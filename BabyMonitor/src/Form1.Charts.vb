' Declares three Infragistics UltraChart controls as private fields of the partial Form1 class, so
' every part of the class can reach them.
Imports System.Xml.XPath
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color
Imports System.Math
Imports Microsoft.Win32
Imports LogicNP
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' WithEvents lets Form1 methods handle this chart's events through Handles clauses; each of
    ''' the three fields stays Nothing until a chart is assigned.
    ''' </summary>
    Private WithEvents ucMeasure As Infragistics.Win.UltraWinChart.UltraChart
    Private WithEvents ucFeedChartComposite As Infragistics.Win.UltraWinChart.UltraChart
    Private WithEvents ucChartByInstance As Infragistics.Win.UltraWinChart.UltraChart

#End Region

End Class
