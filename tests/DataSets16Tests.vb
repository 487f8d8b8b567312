Imports RalteTor

<Collection("Datenbank")>
Public Class DataSets16Tests
    ' a db.sdf made from the shipped script in a folder of its own; the adapters find it through |DataDirectory|
    Private Shared Sub NeueDb()
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "ds16" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Dim src = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(src, "001_RalteTor/src/db.sql"))
            src = IO.Path.GetDirectoryName(src.TrimEnd("/"c))
        Loop
        Dim psi As New ProcessStartInfo("sqlite3", dir & "/db.sdf") With {.UseShellExecute = False, .RedirectStandardInput = True}
        Using p = Process.Start(psi)
            p.StandardInput.Write(IO.File.ReadAllText(IO.Path.Combine(src, "001_RalteTor/src/db.sql")))
            p.StandardInput.Close()
            p.WaitForExit()
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
    End Sub

    <Fact>
    Public Sub KassenbuchAdapterSpeichertAendertUndLiest()
        NeueDb()
        Dim ds As New dbDataSet4()
        Dim ta As New dbDataSet4TableAdapters.kassenbuchTableAdapter()
        ta.Fill(ds.kassenbuch)
        Dim r = ds.kassenbuch.NewRow()
        r("datum") = New Date(2024, 5, 1, 10, 30, 0)
        r("kassenbonnummer") = "B1"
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
