' Resets a cashier's EC balance to zero in the kassenbuch table and shows the kassa form. The
' reset handler runs three steps in order. It uses con2/cmd2 to find the highest id among the
' cashier's EC rows for the local pid. It then reads that row's kassenbestand. Last, it uses
' con/cmd to insert one offsetting booking carrying the negated balance, along with the shared
' parameter objects parameters and para2.
Imports VIBlend.WinForms.Controls
Imports VIBlend.Utilities
Imports VIBlend.WinForms.DataGridView
Imports MySql.Data.MySqlClient
Imports MySqlBackup
Imports System.Windows.Forms
Imports MySql.Data.Types
Imports System.Data.Common
Partial Public Class ucPOSEinstellungen
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Needs a cashier name and a Yes answer to the confirmation. On any database error it shows
    ''' the message and stops before the label is updated.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click 'EC auf 0
        If cbkassiererkassenbestand.Text = "" Then
            MsgBox("Bitte einen Kassierer eintragen.")
            Exit Sub
        End If
        If MsgBox("Wollen Sie den EC-Bestand auf 0 zurücksetzen?" & vbCrLf & "(Sind alle EC-Zahlungen eingegangen?)", MsgBoxStyle.YesNo, "EC-Zahlungen auf 0 setzen.") = MsgBoxResult.No Then Exit Sub
        Dim jetzt = Now

        ' cmd's parameter list is cleared here and filled step by step: @datum now, @kasseauf
        ' before the insert, and the rest inside the insert block.
        cmd.Parameters.Clear()

        parameters.ParameterName = "@datum"
        parameters.Value = jetzt
        cmd.Parameters.Add(parameters)

        Dim letzteid As Integer
        Dim allids As New List(Of Integer)
        ' Stays 0.0 when no row is found or the stored value can't be converted, so the offset
        ' booking then has price 0.
        Dim kassenbestand = 0.0

        'get max id
        Try
            cmd2.Parameters.Clear()
            Dim pKassierer = cmd2.CreateParameter()
            pKassierer.ParameterName = "@kassierer"
            pKassierer.Value = cbkassiererkassenbestand.Text
            cmd2.Parameters.Add(pKassierer)
            Dim pPid = cmd2.CreateParameter()
            pPid.ParameterName = "@pid"
            pPid.Value = lokaleid
            cmd2.Parameters.Add(pPid)
            ' Collects every matching id rather than using MAX in SQL. The maximum is then taken
            ' in code so that a cashier with no EC rows yields 0.
            cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart='EC' and pid = @pid"
            con2.Open()
            reader = cmd2.ExecuteReader()
            While reader.Read
                Try
                    If IsDBNull(reader("id")) = False Then
                        allids.Add(CInt(reader("id")))
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End While
            reader.Close()
            con2.Close()
            ' A cashier with no EC rows gets id 0.
            If allids.Count > 0 Then letzteid = allids.Max() Else letzteid = 0
        Catch ex As Exception
            con2.Close()
            reader.Close()
            letzteid = 0
            MsgBox(ex.Message)
            Exit Sub
        End Try
        'Get old kassenbestand 
        Try
            con2.Open()
            cmd2.Parameters.Clear()
            ' With letzteid 0 this usually returns no row, leaving kassenbestand at 0.0.
            cmd2.CommandText = "select * from kassenbuch where id = '" & CStr(letzteid) & "'"
            reader2 = cmd2.ExecuteReader()
            While reader2.Read
                If IsDBNull(reader2("kassenbestand")) = False Then
                    Try
                        kassenbestand = CDbl(reader2("kassenbestand"))
                    Catch ex As Exception
                        kassenbestand = 0.0
                    End Try
                Else
                    kassenbestand = 0
                End If
                If IsDBNull(reader2("kasseaufdate")) = False Then
                    Dim kasseaufdate As Date = CDate(reader2("kasseaufdate"))
                End If
            End While
            reader2.Close()
            con2.Close()
        Catch ex As Exception
            con2.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Negating turns the balance into an offset. For example, a stored EC balance of 125.5
        ' becomes a preis of -125.5.
        kassenbestand = 0 - kassenbestand

        para2.ParameterName = "@kasseauf"
        para2.Value = jetzt
        cmd.Parameters.Add(para2)
        'insert
        Try
            con.Open()

            Dim pPreis = cmd.CreateParameter()
            pPreis.ParameterName = "@preis"
            pPreis.Value = CStr(kassenbestand)
            cmd.Parameters.Add(pPreis)
            Dim pKassierer = cmd.CreateParameter()
            pKassierer.ParameterName = "@kassierer"
            pKassierer.Value = cbkassiererkassenbestand.Text
            cmd.Parameters.Add(pKassierer)
            Dim pPid = cmd.CreateParameter()
            pPid.ParameterName = "@pid"
            pPid.Value = lokaleid
            cmd.Parameters.Add(pPid)
            ' The new row stores kassenbestand '0' and zahlart 'EC'. Because it gets the newest
            ' id, the next reset for this cashier reads 0 as the starting balance.
            cmd.CommandText = "insert into kassenbuch (datum, kassenbonnummer,Artikel,preis,anzahl,gesamtnetto,gesamtbrutto,gesamtsteuer1,gesamtsteuer2,gesamtsteuer3,kasseaufdate, kassierer,zahlart,kassenbestand,pid) values (@datum,'ECauf0','ECauf0',@preis,'1','kb','0','0','0','0',@kasseauf,@kassierer,  'EC','0',@pid) "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The label shows the new EC balance once the insert succeeded.
        Label21.Text = CStr(0)

    End Sub

    ''' <summary>
    ''' Opens the default instance of the kassa form through My.Forms. The declaration has no
    ''' Handles clause.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs)
        My.Forms.kassa.Show()
    End Sub

End Class
