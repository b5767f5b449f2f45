' Stand-in for the chart library System.Windows.Forms.DataVisualization.Charting, used where the
' OS is not Windows: Mono's own throws NotImplementedException in ChartAreas.Add. It holds only
' the members that DalveLin calls, and paints each enabled series as a line scaled to the data,
' with a legend of the series names. A look-up of a missing name throws.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only Line exists, so a new Series starts as Line, where the library's default is Column;
    ''' OnPaint draws every series as a line whatever ChartType holds.
    ''' </summary>
    Public Enum SeriesChartType
        Line
    End Enum

    ''' <summary>An element of a chart that is looked up by its name.</summary>
    Public Class NamedChartItem
        Friend Owner As Chart
        Public Property Name As String = ""

        Protected Sub Redraw()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class NamedChartItemCollection(Of T As NamedChartItem)
        Inherits Collection(Of T)

        Private ReadOnly Owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.Owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each Element As T In Me
                    If Element.Name = name Then Return Element
                Next
                Throw New ArgumentException("No chart element is named '" & name & "'.", "name")
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            item.Owner = Owner
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class ChartArea
        Inherits NamedChartItem
        Public ReadOnly Property Area3DStyle As New ThreeDStyle
    End Class

    Public Class ThreeDStyle
        ''' <summary>
        ''' Stored only: OnPaint always draws flat, while the library draws the area in 3D when this
        ''' is set.
        ''' </summary>
        Public Property Enable3D As Boolean
    End Class

    Public Class Legend
        Inherits NamedChartItem
    End Class

    Public Class Series
        Inherits NamedChartItem

        Private IsEnabled As Boolean = True
        ''' <summary>
        ''' ChartArea and Legend are kept but never read: OnPaint puts every enabled series in one
        ''' plot with a legend entry, while the library places each series in the area and legend it
        ''' names.
        ''' </summary>
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Property Enabled As Boolean
            Get
                Return IsEnabled
            End Get
            Set(ByVal value As Boolean)
                IsEnabled = value
                Redraw()
            End Set
        End Property

        Friend Sub PointsChanged()
            Redraw()
        End Sub
    End Class

    Public Class DataPointCollection
        Friend ReadOnly Items As New List(Of PointF)
        Private ReadOnly Owner As Series

        Friend Sub New(ByVal owner As Series)
            Me.Owner = owner
        End Sub

        Public Sub AddXY(ByVal x As Double, ByVal y As Double)
            Items.Add(New PointF(CSng(x), CSng(y)))
            Owner.PointsChanged()
        End Sub

        Public Sub Clear()
            Items.Clear()
            Owner.PointsChanged()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Colors() As Color = {Color.RoyalBlue, Color.OrangeRed, Color.ForestGreen,
            Color.DarkViolet, Color.Goldenrod, Color.Teal, Color.Crimson, Color.SaddleBrown}
        Private Const LegendWidth As Integer = 150

        Public ReadOnly Property ChartAreas As NamedChartItemCollection(Of ChartArea)
        Public ReadOnly Property Legends As NamedChartItemCollection(Of Legend)
        Public ReadOnly Property Series As NamedChartItemCollection(Of Series)

        Public Sub New()
            ChartAreas = New NamedChartItemCollection(Of ChartArea)(Me)
            Legends = New NamedChartItemCollection(Of Legend)(Me)
            Series = New NamedChartItemCollection(Of Series)(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim G As Graphics = e.Graphics
            Dim Plot As New Rectangle(50, 10, Math.Max(Width - 60 - LegendWidth, 10), Math.Max(Height - 35, 10))
            Dim Shown As New List(Of Series)
            Dim MinX As Single = Single.MaxValue, MaxX As Single = Single.MinValue
            Dim MinY As Single = Single.MaxValue, MaxY As Single = Single.MinValue
            For Each S As Series In Series
                If S.Enabled Then
                    Shown.Add(S)
                    For Each P As PointF In S.Points.Items
                        MinX = Math.Min(MinX, P.X) : MaxX = Math.Max(MaxX, P.X)
                        MinY = Math.Min(MinY, P.Y) : MaxY = Math.Max(MaxY, P.Y)
                    Next
                End If
            Next
            G.DrawRectangle(Pens.Gray, Plot)
            If MaxX < MinX Then Return
            If MaxX = MinX Then MaxX = MinX + 1
            If MaxY = MinY Then MaxY = MinY + 1
            G.DrawString(MinY.ToString("0.#"), Font, Brushes.Black, 2, Plot.Bottom - 8)
            G.DrawString(MaxY.ToString("0.#"), Font, Brushes.Black, 2, Plot.Top)
            G.DrawString(MinX.ToString("0"), Font, Brushes.Black, Plot.Left, Plot.Bottom + 4)
            G.DrawString(MaxX.ToString("0"), Font, Brushes.Black, Plot.Right - 30, Plot.Bottom + 4)
            For Ix As Integer = 0 To Shown.Count - 1
                Dim Line As New List(Of PointF)
                For Each P As PointF In Shown(Ix).Points.Items
                    Line.Add(New PointF(Plot.Left + (P.X - MinX) / (MaxX - MinX) * Plot.Width,
                                        Plot.Bottom - (P.Y - MinY) / (MaxY - MinY) * Plot.Height))
                Next
                Using LinePen As New Pen(Colors(Ix Mod Colors.Length), 2)
                    If Line.Count > 1 Then G.DrawLines(LinePen, Line.ToArray())
                    G.DrawLine(LinePen, Plot.Right + 10, Plot.Top + 8 + Ix * 16, Plot.Right + 30, Plot.Top + 8 + Ix * 16)
                End Using
                G.DrawString(Shown(Ix).Name, Font, Brushes.Black, Plot.Right + 34, Plot.Top + 1 + Ix * 16)
            Next
        End Sub
    End Class

End Namespace
