Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe

' Shared by the tests: a fresh db.sdf beside RalteTor.exe made from the shipped script, reflection access to designer fields and My.Forms,
' sqlite3 and SqlCe queries, test windows, timers that answer the program's message boxes.
Public Module TestHilfe
    Public ReadOnly Programmordner As String = Programmbasis()
    Public ReadOnly Forms As Object = GetType(RalteTor.pw).Assembly.GetType("RalteTor.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)

    ' The program's code appends to BaseDirectory as RalteTor.exe has it (with a trailing separator); xunit's test domain has none.
    Private Function Programmbasis() As String
        Dim setup = GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(AppDomain.CurrentDomain)
        setup.GetType().GetField("application_base", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(setup, AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/")
        Return Path.GetDirectoryName(GetType(RalteTor.pw).Assembly.Location)
    End Function

    Public Function Standard(ByVal name As String) As Object
        Return Forms.GetType().GetProperty(name).GetValue(Forms)
    End Function

    Public Function Quellordner() As String
        Dim src = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(src, "001_RalteTor/src/db.sql"))
            src = Path.GetDirectoryName(src.TrimEnd("/"c))
        Loop
        Return src
    End Function

    Public Sub NeueDb(Optional ByVal zusatz As String = "", Optional ByVal ordner As String = Nothing, Optional ByVal name As String = "db")
        ordner = If(ordner, Programmordner)
        For Each datei In {".sdf", ".sdf-wal", ".sdf-shm"}
            File.Delete(Path.Combine(ordner, name & datei))
        Next
        Using p = Process.Start(New ProcessStartInfo("sqlite3", Path.Combine(ordner, name & ".sdf")) With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
            p.StandardInput.Write(File.ReadAllText(Path.Combine(Quellordner(), "001_RalteTor/src/" & name & ".sql")) & zusatz)
            p.StandardInput.Close()
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

    Public Function Sql(ByVal abfrage As String, Optional ByVal datei As String = Nothing) As String
        Using p = Process.Start(New ProcessStartInfo("sqlite3", "-separator | """ & If(datei, Path.Combine(Programmordner, "db.sdf")) & """ """ & abfrage & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim aus = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return aus.Trim()
        End Using
    End Function

    ' A fresh db.sdf in a folder of its own, which the data set adapters find through |DataDirectory|.
    Public Sub NeueDbImOrdner(ByVal vorsilbe As String)
        Dim ordner = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), vorsilbe & Guid.NewGuid().ToString("N"))).FullName
        NeueDb("", ordner)
        AppDomain.CurrentDomain.SetData("DataDirectory", ordner)
    End Sub

    Public Function Wert(ByVal abfrage As String) As Object
        Using con As New SqlCeConnection("Data Source=" & Path.Combine(Programmordner, "db.sdf"))
            con.Open()
            Return New SqlCeCommand(abfrage, con).ExecuteScalar()
        End Using
    End Function

    Public Function Teil(ByVal o As Object, ByVal name As String) As Object
        Dim p = o.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        If p IsNot Nothing Then Return p.GetValue(o)
        Return o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(o)
    End Function

    Public Function Inhalt(ByVal o As Object, ByVal name As String) As String
        Return CType(Teil(o, name), Control).Text
    End Function

    Public Sub Setze(ByVal o As Object, ByVal name As String, ByVal text As String)
        CType(Teil(o, name), Control).Text = text
    End Sub

    Public Sub Klick(ByVal o As Object, ByVal name As String)
        CType(Teil(o, name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Public Function Alle(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(k) {k}.Concat(Alle(k)))
    End Function

    ' Starts the program as RalteTor.exe does: the start form pw opens a fresh Form1 and hides itself.
    Public Function Programmstart() As Form
        Forms.GetType().GetProperty("Form1").SetValue(Forms, Nothing)
        Dim startform = CType(Standard("pw"), Form)
        startform.Show()
        Dim haupt = CType(Standard("Form1"), Form)
        For i = 1 To 300
            If haupt.Visible AndAlso Not startform.Visible Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        Return haupt
    End Function

    ' Closes Form1 without its "beenden?" question; its closing closes pw.
    Public Sub Programmende(ByVal haupt As Form)
        CObj(Teil(haupt, "Start2")).beenden = "definitiv"
        haupt.Close()
        Application.DoEvents()
    End Sub

    ' Receipts of the raw queue Bondrucker and PDFs of the default printer (cups-pdf), see .ci/run.
    Public Const Bonordner As String = "/var/spool/bondrucker"

    Public Function Pdfordner() As String
        Return Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")).FullName
    End Function

    ' Waits for a file in ordner that was not there before and is written out.
    Public Function NeueDatei(ByVal ordner As String, ByVal vorher As String(), ByVal muster As String) As String
        For i = 1 To 300
            Dim neu = Directory.GetFiles(ordner, muster).Except(vorher).FirstOrDefault()
            If neu IsNot Nothing AndAlso New FileInfo(neu).Length > 0 Then
                Threading.Thread.Sleep(500)
                Return neu
            End If
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    ' Test windows at the screen's top left (whole on the screen for CopyFromScreen); FensterZu disposes them.
    Public ReadOnly Fenster As New List(Of Form)

    Public Function Zeige(Of T As Control)(ByVal c As T) As T
        If TypeOf c Is Form Then
            CType(CObj(c), Form).Show()
        Else
            Dim f As New Form With {.Size = New Size(1100, 800), .StartPosition = FormStartPosition.Manual, .Location = Point.Empty}
            Fenster.Add(f)
            f.Controls.Add(c)
            f.Show()
        End If
        Application.DoEvents()
        Return c
    End Function

    Public Sub FensterZu()
        For Each f In Fenster
            f.Dispose()
        Next
        Fenster.Clear()
    End Sub

    ' Closes the message boxes (answering neither Yes nor No) and records their captions.
    Public Function Meldungen(ByVal liste As List(Of String)) As Timer
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each fo In Application.OpenForms.Cast(Of Form).ToList()
                                   If fo.GetType().Name.Contains("MessageBox") Then
                                       liste.Add(fo.Text)
                                       fo.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ' Answers the message boxes with Yes (or OK where okOhneJaNein and the box has no Yes/No) and records their text.
    Public Function Antworten(ByVal liste As List(Of String), Optional ByVal okOhneJaNein As Boolean = False) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each fo In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   liste.Add(CStr(fo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fo)))
                                   fo.DialogResult = If(okOhneJaNein AndAlso fo.GetType().GetField("msgbox_buttons", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(fo) <> MessageBoxButtons.YesNo, DialogResult.OK, DialogResult.Yes)
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Public Function Enthaelt(ByVal bytes As Byte(), ByVal teil As Byte()) As Boolean
        Return Enumerable.Range(0, bytes.Length - teil.Length + 1).Any(Function(i) bytes.Skip(i).Take(teil.Length).SequenceEqual(teil))
    End Function
End Module
