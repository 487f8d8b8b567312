Imports System.Data
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports System.IO

''' <summary>
''' Each test works on its own temporary copy of the built db.sdf, so none of them writes to the
''' shared program files.
''' </summary>
Public Class SqlCeTests
    ' a private copy of the db.sdf the build puts into the program folder
    Private Shared Function Kopie() As String
        ' Walks up from the test output directory until a folder contains bin\db.sdf.
        Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not File.Exists(Path.Combine(d.FullName, "bin", "db.sdf"))
            d = d.Parent
        End While
        ' A new GUID-named folder for each call keeps the copies apart. The trailing backslash
        ' lets callers append "db.sdf".
        Dim ziel = Path.Combine(Path.GetTempPath(), "sqlce" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ziel)
        File.Copy(Path.Combine(d.FullName, "bin", "db.sdf"), Path.Combine(ziel, "db.sdf"))
        Return ziel & "\"
    End Function

    <Fact>
    Public Sub EinstellungenZeile4WieForm1()
        Dim dbfile = Kopie() & "db.sdf"
        Dim con As DbConnection = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        Dim cmd As DbCommand = New SqlServerCe.SqlCeCommand("select * from einstellungen where ID = 4", con)
        con.Open()
        Dim reader = cmd.ExecuteReader()
        Assert.True(reader.Read())
        Assert.Equal("sqlce", reader("sqlauswahl"))
        Assert.True(CInt(reader("lokaleid")) >= 1)
        Assert.True(IsDBNull(reader("gueltigbis")))
        ' Exactly one row has ID 4, so a second Read must return False.
        Assert.False(reader.Read())
        reader.Close()
        con.Close()
    End Sub

    <Fact>
    Public Sub VerifyFindetBeschaedigteDatei()
        Dim dbfile = Kopie() & "db.sdf"
        Dim engine As New SqlCeEngine("Data Source=" & dbfile & " ; Database Password=YOUR_DB_PASSWORD")
        Assert.True(engine.Verify())
        Dim seite As Long
        ' The rootpage of formular is read from sqlite_master; it is the page where that table's
        ' b-tree starts.
        Using con As New SqlCeConnection("Data Source=" & dbfile), cmd As New SqlCeCommand("select rootpage from sqlite_master where name = 'formular'", con)
            con.Open()
            seite = CLng(cmd.ExecuteScalar())
        End Using
        Using f As New FileStream(dbfile.Replace("\", "/"), FileMode.Open)
            ' Pages are numbered from 1 and are 4096 bytes long, so root page 3 starts at 8192.
            ' Skipping 8 header bytes gives offset 8200, and 4000 bytes of 0x5A overwrite the
            ' content behind it.
            f.Position = (seite - 1) * 4096 + 8
            f.Write(Enumerable.Repeat(CByte(&H5A), 4000).ToArray(), 0, 4000)
        End Using
        Assert.False(engine.Verify())
        ' After a repair with RecoverAllPossibleRows, Verify must succeed again on the same file.
        engine.Repair(Nothing, RepairOption.RecoverAllPossibleRows)
        Assert.True(engine.Verify())
    End Sub

    <Fact>
    Public Sub SqlCeDialektLaeuft()
        Dim con As New SqlCeConnection("Data Source=" & Kopie() & "db.sdf;Password=x;Persist Security Info=True")
        con.Open()
        Dim cmd As New SqlCeCommand("", con)
        ' Clearing the parameters after each statement means that parameters added before a call
        ' belong to that call only.
        Dim sql = Sub(text As String)
                      cmd.CommandText = text : cmd.ExecuteNonQuery() : cmd.Parameters.Clear()
                  End Sub
        cmd.Parameters.AddWithValue("p0", "Hemd") : cmd.Parameters.AddWithValue("p1", 7)
        ' The positional "?" placeholders take p0 and p1 in the order they were added.
        sql("INSERT INTO artikel (Artikel, Artikelnummer) VALUES (?, ?)")
        sql("INSERT INTO artikel (Artikel, Artikelnummer) VALUES ('Röck', 9)")
        ' The next four statements copy artikel into a new table, add an IDENTITY ID, drop the
        ' original and rename the copy. 'Röck', inserted second, has to end up with ID 2, and the
        ' upper-case 'RÖCK' has to find it.
        sql(" create TABLE [artikelneu]([Artikel] [nvarchar](4000), [Artikelnummer] [bigint])")
        sql(" INSERT INTO artikelneu SELECT Artikel,Artikelnummer FROM artikel ")
        sql(" ALTER TABLE artikelneu ADD [ID] [bigint] IDENTITY(1,1) NOT NULL ")
        sql(" DROP TABLE artikel")
        sql("sp_rename 'artikelneu', 'artikel'")
        cmd.CommandText = "select ID from artikel where Artikel = 'RÖCK'"
        Assert.Equal(2L, cmd.ExecuteScalar())

        Dim jetzt = New Date(2024, 5, 6, 7, 8, 9, 500)
        cmd.Parameters.Add(New SqlCeParameter("@d", SqlDbType.DateTime) With {.Value = jetzt})
        cmd.Parameters.Add(New SqlCeParameter("@b", SqlDbType.Bit) With {.Value = False})
        sql("insert into auftragzwei (rechnungsdatum, bezahlt, art) values (@d, @b, 'Rechnung')")
        ' A DateTime parameter carrying 500 ms must match a seconds-only literal, and the Bit
        ' False and 'Rechnung' must match 'false' and 'rechnung'.
        cmd.CommandText = "select count(*) from auftragzwei where bezahlt='false' AND art='rechnung' and rechnungsdatum = '" & Format(jetzt, "yyyy-MM-dd HH:mm:ss") & "'"
        Assert.Equal(1, CInt(cmd.ExecuteScalar()))

        ' LIKE with "LOKALEID" has to find the column lokaleid despite the different case.
        cmd.CommandText = "Select Count(COLUMN_NAME) FROM Information_Schema.Columns WHERE TABLE_NAME= @TableName AND Column_Name LIKE @FieldName "
        cmd.Parameters.AddWithValue("@TableName", "einstellungen") : cmd.Parameters.AddWithValue("@FieldName", "LOKALEID")
        Assert.Equal(1, Convert.ToInt32(cmd.ExecuteScalar()))
        con.Close()
    End Sub

    <Fact>
    Public Sub AdapterFuelltUndSchreibtZurueck()
        Dim con As New SqlCeConnection("Data Source=" & Kopie() & "db.sdf ; Database Password='x'")
        Dim adapter As New SqlCeDataAdapter() With {.SelectCommand = New SqlCeCommand("SELECT [id], [users], [passwort] FROM [users]", con)}
        adapter.UpdateCommand = New SqlCeCommand("UPDATE [users] SET [passwort] = @passwort WHERE [id] = @Original_id", con)
        ' @passwort reads the Current version of passwort, while @Original_id reads the Original
        ' id, so the WHERE clause targets the row as it was loaded.
        adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@passwort", SqlDbType.NVarChar, 0, ParameterDirection.Input, True, 0, 0, "passwort", DataRowVersion.Current, Nothing))
        adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@Original_id", SqlDbType.BigInt, 0, ParameterDirection.Input, False, 0, 0, "id", DataRowVersion.Original, Nothing))
        Dim t As New DataTable()
        adapter.Fill(t)
        ' The bigint id column is filled as Long.
        Assert.Equal(GetType(Long), t.Columns("id").DataType)
        t.Rows(0)("passwort") = "geheim"
        ' Update returns the number of rows written: only the one changed row.
        Assert.Equal(1, adapter.Update(t))
        Dim t2 As New DataTable()
        adapter.Fill(t2)
        Assert.Equal("geheim", t2.Rows(0)("passwort"))
    End Sub
End Class
