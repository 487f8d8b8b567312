Imports RalteTor

''' <summary>
''' Round-trips a cash-book row through the typed table adapter: after the insert, Fill reloads it
''' with a generated id above 0 and the same date, and a changed gesamt is read back through
''' GetData.
''' </summary>
<Collection("Datenbank")>
Public Class CashBookAdapterTests
    <Fact>
    Public Sub KassenbuchAdapterSpeichertAendertUndLiest()
        NeueDbImOrdner("ds16")
        Dim ds As New dbDataSet4()
        Dim ta As New dbDataSet4TableAdapters.kassenbuchTableAdapter()
        ta.Fill(ds.kassenbuch)
        Dim r = ds.kassenbuch.NewRow()
        r("datum") = New Date(2024, 5, 1, 10, 30, 0)
        r("kassenbonnummer") = "B1"
        ' gesamt is compared as a string, so the decimal comma comes back exactly as written.
        r("gesamt") = "9,99"
        ds.kassenbuch.Rows.Add(r)
        Assert.Equal(1, ta.Update(ds))
        ta.Fill(ds.kassenbuch)
        Dim zeile = ds.kassenbuch.Select("kassenbonnummer = 'B1'").Single()
        Assert.True(CLng(zeile("id")) > 0)
        Assert.Equal(New Date(2024, 5, 1, 10, 30, 0), zeile("datum"))
        zeile("gesamt") = "12,50"
        Assert.Equal(1, ta.Update(ds.kassenbuch))
        Assert.Equal("12,50", ta.GetData().Select("kassenbonnummer = 'B1'").Single()("gesamt"))
    End Sub
End Class
