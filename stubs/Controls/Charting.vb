' Stand-in for System.Windows.Forms.DataVisualization.Charting (Chart of Formauswertung and ucchart), drawing through ZedGraph.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports ZedGraph

Namespace System.Windows.Forms.DataVisualization.Charting
    Public Enum SeriesChartType
        Point = 0
        Line = 3
        Area = 13
        Column = 10
    End Enum
    Public Enum ChartColorPalette
        None
        SeaGreen
    End Enum

    Public Class ChartArea
        Public Property Name As String
    End Class
    Public Class Legend
        Public Property Name As String
    End Class

    Public Class NamedCollection(Of T)
        Inherits Collection(Of T)
        Friend Owner As Chart
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Owner?.Neuzeichnen()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner?.Neuzeichnen()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits NamedCollection(Of Series)
        Public Overloads Function Add(name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function
        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property
        Public Function FindByName(name As String) As Series
            Return Me.FirstOrDefault(Function(s) s.Name = name)
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Owner = Owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        ''' <summary>
        ''' ChartArea and Legend are only stored in this stub, and Neuzeichnen draws every series
        ''' into one shared pane, unlike the real chart, which places each series in the chart area
        ''' it names.
        ''' </summary>
        Public Property ChartArea As String
        Public Property Legend As String
        Public ReadOnly Property Points As New DataPointCollection(Me)
        Friend Owner As Chart
        Private _typ As SeriesChartType = SeriesChartType.Column
        Public Property ChartType As SeriesChartType
            Get
                Return _typ
            End Get
            Set(value As SeriesChartType)
                _typ = value
                Owner?.Neuzeichnen()
            End Set
        End Property
    End Class

    Public Class DataPoint
        ''' <summary>
        ''' XValue is a Friend Object here, while the real DataPoint exposes XValue as a public
        ''' Double and its Y values as a public YValues array.
        ''' </summary>
        Friend Property XValue As Object
        Friend Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly _serie As Series
        Friend Sub New(s As Series)
            _serie = s
        End Sub
        Public Sub AddXY(x As Object, y As Object)
            Add(New DataPoint With {.XValue = x, .YValue = Convert.ToDouble(y)})
            _serie.Owner?.Neuzeichnen()
        End Sub
        Public Sub AddY(y As Object)
            Add(New DataPoint With {.XValue = Count + 1, .YValue = Convert.ToDouble(y)})
            _serie.Owner?.Neuzeichnen()
        End Sub
    End Class

    Public Class Chart
        Inherits UserControl
        Implements ISupportInitialize
        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea) With {.Owner = Me}
        Public ReadOnly Property Legends As New NamedCollection(Of Legend) With {.Owner = Me}
        Public ReadOnly Property Series As New SeriesCollection With {.Owner = Me}
        ''' <summary>
        ''' This stub defaults to SeaGreen, whereas the real Chart defaults to BrightPastel.
        ''' </summary>
        Public Property Palette As ChartColorPalette = ChartColorPalette.SeaGreen
        Private ReadOnly _zg As New ZedGraphControl With {.Dock = DockStyle.Fill, .IsShowContextMenu = False}
        Private _init As Boolean

        Public Sub New()
            Controls.Add(_zg)
            AddHandler _zg.Click, Sub(s, e) OnClick(e)
            With _zg.GraphPane
                .Title.IsVisible = False
                .XAxis.Title.IsVisible = False
                .YAxis.Title.IsVisible = False
                .Border.IsVisible = False
                .Legend.Position = LegendPos.Right
            End With
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False
            Neuzeichnen()
        End Sub

        Private Shared ReadOnly Farben As Color() = {Color.SeaGreen, Color.MediumAquamarine, Color.SteelBlue, Color.YellowGreen, Color.Aquamarine, Color.ForestGreen, Color.LightSeaGreen, Color.Teal}

        Friend Sub Neuzeichnen()
            If _init Then Return
            Dim p = _zg.GraphPane
            p.CurveList.Clear()
            Dim datum = Series.Any(Function(s) s.Points.Any(Function(d) TypeOf d.XValue Is Date))
            Dim text = Not datum AndAlso Series.Any(Function(s) s.Points.Any(Function(d) TypeOf d.XValue Is String))
            p.XAxis.Type = If(datum, AxisType.Date, If(text, AxisType.Text, AxisType.Linear))
            Dim beschriftung As New List(Of String)
            For n = 0 To Series.Count - 1
                Dim s = Series(n)
                Dim farbe = If(Palette = ChartColorPalette.None, Color.Blue, Farben(n Mod Farben.Length))
                Dim liste As New PointPairList
                For i = 0 To s.Points.Count - 1
                    Dim x = s.Points(i).XValue
                    If datum Then
                        liste.Add(New XDate(Convert.ToDateTime(x)), s.Points(i).YValue)
                    ElseIf text Then
                        liste.Add(i + 1, s.Points(i).YValue)
                        If beschriftung.Count <= i Then beschriftung.Add(CStr(x))
                    Else
                        liste.Add(Convert.ToDouble(x), s.Points(i).YValue)
                    End If
                Next
                Select Case s.ChartType
                    Case SeriesChartType.Column
                        p.AddBar(s.Name, liste, farbe).Bar.Fill = New Fill(farbe)
                    Case SeriesChartType.Area
                        p.AddCurve(s.Name, liste, farbe, SymbolType.None).Line.Fill = New Fill(Color.FromArgb(160, farbe))
                    Case Else
                        p.AddCurve(s.Name, liste, farbe, SymbolType.None).Line.Width = 2
                End Select
            Next
            If text Then p.XAxis.Scale.TextLabels = beschriftung.ToArray()
            p.Legend.IsVisible = Legends.Count > 0
            _zg.AxisChange()
            _zg.Invalidate()
        End Sub
    End Class
End Namespace
