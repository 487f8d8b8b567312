Imports System.Data.SqlServerCe
Imports RalteTor

<Collection("Datenbank")>
Public Class DataSetTests
    ''' <summary>
    ''' Resolves db.sdf through the |DataDirectory| setting, so it reaches the database that
    ''' NeueDbImOrdner prepared for the test.
    ''' </summary>
    Private Const Cs As String = "Data Source=|DataDirectory|\db.sdf;Password=x;Persist Security Info=True"

    <Fact>
    Public Sub ArtikelAdapterSpeichertUndLiest()
        NeueDbImOrdner("dbtest")
        Dim ds As New dbDataSet()
        Dim ta As New dbDataSetTableAdapters.artikelTableAdapter()
        ' Fill runs first so the typed table has its schema and existing rows before the new row
        ' is added.
        ta.Fill(ds.artikel)
        Dim r = ds.artikel.NewRow()
        r("Artikel") = "Schraube"
        r("Artikelnummer") = "4711"
        r("Warenbestand") = "12"
        ds.artikel.Rows.Add(r)
        Dim manager As New dbDataSetTableAdapters.TableAdapterManager() With {.artikelTableAdapter = ta}
        ' UpdateAll returns the number of rows written. Exactly one insert is expected because
        ' only the new row is in the Added state.
        Assert.Equal(1, manager.UpdateAll(ds))
        ' Reloads from the database so the assertions read the stored value rather than the row
        ' added in memory.
        ta.FillBy(ds.artikel)
        Dim zeile = ds.artikel.Select("Artikelnummer = '4711'")
        Assert.Single(zeile)
        Assert.Equal("12", zeile(0)("Warenbestand"))
    End Sub

    <Fact>
    Public Sub UsersAenderungUeberUpdateAll()
        NeueDbImOrdner("dbtest")
        Dim ds As New dbDataSet()
        Dim ta As New dbDataSetTableAdapters.usersTableAdapter()
        ta.Fill(ds.users)
        ' Select(...)(0) needs an Admin row in the fresh database. Without one it throws before
        ' any update is tried.
        ds.users.Select("users = 'Admin'")(0)("passwort") = "geheim"
        Dim manager As New dbDataSetTableAdapters.TableAdapterManager() With {.usersTableAdapter = ta, .UpdateOrder = dbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        Assert.Equal(1, manager.UpdateAll(ds))
        ' GetData reads a new table from the database, so the changed password must really be
        ' stored.
        Assert.Equal("geheim", ta.GetData().Select("users = 'Admin'")(0)("passwort"))
    End Sub

    <Fact>
    Public Sub FormFillsLiefernZeilen()
        NeueDbImOrdner("dbtest")
        Using con As New SqlCeConnection(Cs)
            con.Open()
            Dim cmd As New SqlCeCommand("insert into kunden (Kundennummer, Firma, PLZ) values (1001, 'Muster GmbH', 'A-1010')", con)
            cmd.ExecuteNonQuery()
            ' The same command is reused with new text. The @d parameter is added only after the
            ' first insert has run, so that insert carried no parameters.
            cmd.CommandText = "insert into kassenbuch (datum, kassenbonnummer) values (@d, 'B1')"
            cmd.Parameters.AddWithValue("@d", New Date(2024, 5, 1))
            cmd.ExecuteNonQuery()
        End Using
        Dim ds3 As New dbDataSet3()
        Call New dbDataSet3TableAdapters.kundenTableAdapter().Fill(ds3.kunden)
        Assert.Equal("Muster GmbH", ds3.kunden(0)("Firma"))
        Dim ds5 As New dbDataSet5()
        Call New dbDataSet5TableAdapters.kassenbuch1TableAdapter().Fill(ds5.kassenbuch1)
        Assert.Equal(1, ds5.kassenbuch1.Count)
        Dim ds As New dbDataSet()
        ' Fill opens and closes this unopened connection itself. It puts the rows into the typed
        ' kunden2 table by name.
        Dim da As New SqlCeDataAdapter(New SqlCeCommand("select * from kunden", New SqlCeConnection(Cs)))
        da.Fill(ds, "kunden2")
        Assert.Equal("A-1010", ds.kunden2(0)("PLZ"))
    End Sub
End Class
