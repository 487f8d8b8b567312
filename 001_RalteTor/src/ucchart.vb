Imports System.Windows.Forms.DataVisualization.Charting

Public Class ucchart

    Private Sub ucchart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load



    End Sub

    ''' <summary>
    ''' Each click makes sure the three named series exist and then adds ten more random points to
    ''' each, so repeated clicks extend the series rather than replacing their points.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Adding a series only when the name lookup returns Nothing keeps one series per name
        ' across clicks.
        If Chart1.Series.FindByName("Balcken") Is Nothing Then Chart1.Series.Add("Balcken")
        If Chart1.Series.FindByName("Linien") Is Nothing Then Chart1.Series.Add("Linien")
        If Chart1.Series.FindByName("Area") Is Nothing Then Chart1.Series.Add("Area")

        ' Lookups by name must match the names added above exactly.
        Chart1.Series("Balcken").ChartType = SeriesChartType.Column
        Chart1.Series("Linien").ChartType = SeriesChartType.Line
        Chart1.Series("Area").ChartType = SeriesChartType.Area

        ' A single Random instance feeds all three loops.
        Dim rand As New Random
        ' X only counts ten iterations; it is not used as a point value.
        For X = 0 To 9
            ' Upper bound is exclusive, so Area gets 20 to 49, Balcken 50 to 99, Linien 70 to 99.
            Chart1.Series("Area").Points.AddY(rand.Next(20, 50))
        Next

        For X = 0 To 9
            Chart1.Series("Balcken").Points.AddY(rand.Next(50, 100))
        Next

        For X = 0 To 9
            Chart1.Series("Linien").Points.AddY(rand.Next(70, 100))
        Next
    End Sub
End Class
