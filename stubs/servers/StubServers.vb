' Stand-in servers on loopback for what the program reaches over HTTP and can't be had here (host names via /etc/hosts):
' - the online cash-book endpoint behind MySqlLib3 (POST query=<sql> to .../query.php): runs the SQL on a local MariaDB
'   database and answers the rows as <result><row><column name="..">..</column></row></result> or <error number="..">;
' - the SMS / e-mail reminder gateway (www.sms-standard.de, www.termin-service.example: POST ...eintragen.php /
'   ...austragen.php): keeps each message as <number>.txt in a folder, answers the number; austragen marks the named one.
' Usage: mono StubServers.exe "<MySQL connection string>" <message folder> [http port 80] [https port 443] [pfx file]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports MySql.Data.MySqlClient
Imports MySql.Data

''' <summary>
''' Serves form POSTs on loopback ports: Main takes a connection string and a message folder, starts
''' nummer at the highest number among the folder's file names, starts one accept thread per port
''' (the second with TLS when a certificate file is given) and waits on the first. Bedienen handles
''' each connection on the thread pool, parsing the request line, headers and form body in the
''' request's charset; /query.php goes to Abfrage, which answers rows or an error as XML, and
''' eintragen.php/austragen.php go to Nachricht, which under a lock writes the next numbered .txt
''' file or renames the named one to .ausgetragen.
''' </summary>
Module StubServers
    Private verbindung As String
    Private ordner As String
    Private nummer As Integer
    Private ReadOnly sperre As New Object

    Sub Main(args As String())
        verbindung = args(0)
        ordner = args(1)
        Directory.CreateDirectory(ordner)
        For Each f In Directory.GetFiles(ordner)
            nummer = Math.Max(nummer, CInt(Val(Path.GetFileName(f))))
        Next
        Dim t1 = Lauschen(If(args.Length > 2, CInt(args(2)), 80), Nothing)
        If args.Length > 4 Then Lauschen(CInt(args(3)), New X509Certificate2(args(4), ""))
        Console.WriteLine("StubServers bereit")
        t1.Join()
    End Sub

    Private Function Lauschen(port As Integer, zert As X509Certificate2) As Threading.Thread
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Start()
        Dim t As New Threading.Thread(Sub()
                                          Do
                                              Dim c = l.AcceptTcpClient()
                                              Threading.ThreadPool.QueueUserWorkItem(Sub() Bedienen(c, zert))
                                          Loop
                                      End Sub)
        t.Start()
        Return t
    End Function

    Private Function ZeileLesen(s As Stream) As String
        Dim sb As New StringBuilder()
        Do
            Dim b = s.ReadByte()
            If b < 0 OrElse b = 10 Then Return sb.ToString().TrimEnd(ChrW(13))
            sb.Append(ChrW(b))
        Loop
    End Function

    Private Sub Bedienen(c As TcpClient, zert As X509Certificate2)
        Try
            Using c
                Dim s As Stream = c.GetStream()
                If zert IsNot Nothing Then
                    Dim ssl As New Security.SslStream(s)
                    ssl.AuthenticateAsServer(zert)
                    s = ssl
                End If
                Dim anfrage = ZeileLesen(s).Split(" "c)
                Dim kopf As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Dim zeile = ZeileLesen(s)
                While zeile <> ""
                    Dim p = zeile.IndexOf(":"c)
                    If p > 0 Then kopf(zeile.Substring(0, p).Trim()) = zeile.Substring(p + 1).Trim()
                    zeile = ZeileLesen(s)
                End While
                If kopf.ContainsKey("Expect") Then s.Write(Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf), 0, 25) : s.Flush()
                Dim laenge = If(kopf.ContainsKey("Content-Length"), CInt(kopf("Content-Length")), 0)
                Dim rumpf(laenge - 1) As Byte
                Dim gelesen = 0
                While gelesen < laenge
                    Dim n = s.Read(rumpf, gelesen, laenge - gelesen)
                    If n <= 0 Then Exit While
                    gelesen += n
                End While
                Dim typ = If(kopf.ContainsKey("Content-Type"), kopf("Content-Type"), "")
                Dim zs = typ.IndexOf("charset=", StringComparison.OrdinalIgnoreCase)
                Dim enc = If(zs >= 0, Encoding.GetEncoding(typ.Substring(zs + 8).Trim()), Encoding.UTF8)
                Dim form = Web.HttpUtility.ParseQueryString(Encoding.ASCII.GetString(rumpf), enc)
                Dim pfad = If(anfrage.Length > 1, anfrage(1), "/")
                Dim antwort = "", art = "text/plain", status = "200 OK"
                If pfad.EndsWith("/query.php") Then
                    antwort = Abfrage(form("query")) : art = "text/xml"
                ElseIf pfad.EndsWith("eintragen.php") OrElse pfad.EndsWith("austragen.php") Then
                    antwort = Nachricht(If(kopf.ContainsKey("Host"), kopf("Host"), "") & pfad, form)
                Else
                    status = "404 Not Found"
                End If
                Dim daten = enc.GetBytes(antwort)
                Dim kopfzeilen = "HTTP/1.1 " & status & vbCrLf & "Content-Type: " & art & "; charset=" & enc.WebName & vbCrLf &
                    "Content-Length: " & daten.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
                s.Write(Encoding.ASCII.GetBytes(kopfzeilen), 0, kopfzeilen.Length)
                s.Write(daten, 0, daten.Length)
                s.Flush()
            End Using
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
        End Try
    End Sub

    Private Function Abfrage(sql As String) As String
        Dim x As New Xml.Linq.XElement("result")
        Try
            Using con As New MySqlConnection(verbindung), cmd As New MySqlCommand(sql, con)
                con.Open()
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim row As New Xml.Linq.XElement("row")
                        For i = 0 To r.FieldCount - 1
                            Dim col As New Xml.Linq.XElement("column", New Xml.Linq.XAttribute("name", r.GetName(i)))
                            Dim leer As Boolean
                            Try
                                leer = r.IsDBNull(i)
                            Catch ex As Types.MySqlConversionException
                            End Try
                            If leer Then
                                col.SetAttributeValue("null", "1")
                            ElseIf r.GetFieldType(i) Is GetType(DateTime) Then
                                Dim d = r.GetMySqlDateTime(i)
                                col.Value = d.Year.ToString("0000") & "-" & d.Month.ToString("00") & "-" & d.Day.ToString("00") & If(r.GetDataTypeName(i) = "DATE", "", " " & d.Hour.ToString("00") & ":" & d.Minute.ToString("00") & ":" & d.Second.ToString("00"))
                            Else
                                col.Value = Convert.ToString(r.GetValue(i), Globalization.CultureInfo.InvariantCulture)
                            End If
                            row.Add(col)
                        Next
                        x.Add(row)
                    End While
                End Using
            End Using
        Catch ex As MySqlException
            x = New Xml.Linq.XElement("error", New Xml.Linq.XAttribute("number", ex.Number), ex.Message)
        End Try
        Return x.ToString()
    End Function

    Private Function Nachricht(ziel As String, form As Specialized.NameValueCollection) As String
        SyncLock sperre
            If ziel.Contains("austragen") Then
                Dim id = form("smsid") & form("emailid")
                Dim f = Path.Combine(ordner, CInt(Val(id)) & ".txt")
                If File.Exists(f) Then File.Move(f, Path.ChangeExtension(f, ".ausgetragen"))
                Return "OK"
            End If
            nummer += 1
            Dim sb As New StringBuilder("POST " & ziel & vbLf)
            For Each k As String In form
                sb.Append(k & "=" & form(k) & vbLf)
            Next
            File.WriteAllText(Path.Combine(ordner, nummer & ".txt"), sb.ToString())
            Return nummer.ToString()
        End SyncLock
    End Function
End Module
