' Part of the uckalender control: a helper appends timestamped lines to debug.txt beside the
' running assembly, and four menu handlers switch Calendar1 between 5, 6, 10 and 15 minute slots.
' Each handler sets the time scale and font size, logs when pw.debug is on, stores the slot length
' in toffset and calls ansichterneuern. It then scrolls the view according to the current hour,
' clamping the offset between a minimum and maximum that depend on the scale.
Imports System.Windows.Forms.Calendar
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports System.Threading
Imports System.IO
Imports System.Timers


Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl

    Private Sub smsgate(ByVal Text As String)
        smsgateway.Show()
    End Sub

    Private Sub viewerneuern(ByVal Text As String)
        ansichtneu = 1
    End Sub

    ''' <summary>
    ''' The file is opened in append mode, so each call adds one line of the form "timestamp::
    ''' text"; the return value is always an empty string.
    ''' </summary>
    Public Function log(ByVal text As String) As String
        Dim path As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        ' GetDirectoryName returns no trailing separator, so one is added before the file name is
        ' joined on.
        If path.EndsWith("\") = False Then
            path = path + "\"
        End If

        Dim ausgabe As String = path + "debug.txt"


        Dim myStreamWriter As New StreamWriter(ausgabe, True)

        Try
            myStreamWriter.WriteLine(Now & ":: " & text)

        Catch e As Exception

        End Try

        ' Schließt das StreamWriter object
        myStreamWriter.Close()

        Return ""
    End Function

    Private Sub MinutenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MinutenToolStripMenuItem.Click
        Calendar1.TimeScale = TimeScales.Minutes5
        Calendar1.Font = New Font(Calendar1.Font.FontFamily, 9)

        If pw.debug = True Then
            log("uckale#22:: Kalender:Zeitspanne auf 5 Minuten geändert")
        End If

        ' toffset holds the slot length in minutes and is set before ansichterneuern is called.
        toffset = 5

        ansichterneuern()


        Dim toffsetcalc As Double = 0

        ' Example at 14:30: 13 times 12.5 gives 162.5, which is above the floor of 96; negated it
        ' is -162.5, inside the -266 limit, and CInt rounds it to the even value -162.
        toffsetcalc = Now.Hour - 1
        toffsetcalc = toffsetcalc * 12.5

        ' The floor and the later limit keep the offset between -96 and -266.
        If toffsetcalc < 96 Then
            toffsetcalc = 96
        End If

        toffsetcalc = toffsetcalc * -1

        If toffsetcalc < -266 Then
            toffsetcalc = -266
        End If

        Calendar1.TimeUnitsOffset = CInt(toffsetcalc)
    End Sub

    Private Sub MinutenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MinutenToolStripMenuItem1.Click
        Calendar1.TimeScale = TimeScales.Minutes6
        Calendar1.Font = New Font(Calendar1.Font.FontFamily, 10)

        If pw.debug = True Then
            log("uckale#29:: Kalender:Zeitspanne auf 6 Minuten geändert")
        End If

        toffset = 6

        ansichterneuern()


        Dim toffsetcalc As Integer = 0

        toffsetcalc = Now.Hour - 1

        ' Same scheme with factor 9: at 14:xx it gives -117, and results stay between -80 and
        ' -218.
        toffsetcalc = toffsetcalc * 9
        If toffsetcalc < 80 Then
            toffsetcalc = 80
        End If

        toffsetcalc = toffsetcalc * -1

        If toffsetcalc < -218 Then
            toffsetcalc = -218
        End If

        Calendar1.TimeUnitsOffset = toffsetcalc
    End Sub

    Private Sub MinutenToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles MinutenToolStripMenuItem2.Click
        Calendar1.TimeScale = TimeScales.Minutes10
        Calendar1.Font = New Font(Calendar1.Font.FontFamily, 9)

        If pw.debug = True Then
            log("uckale#36:: Kalender:Zeitspanne auf 10 Minuten geändert")
        End If

        toffset = 10

        ansichterneuern()


        Dim toffsetcalc As Integer = 0

        toffsetcalc = Now.Hour - 1

        ' Factor 6: at 14:xx it gives -78; from 22:00 on, 21 times 6 is 126, which is clamped to
        ' -120.
        toffsetcalc = toffsetcalc * 6
        If toffsetcalc < 48 Then
            toffsetcalc = 48
        End If

        toffsetcalc = toffsetcalc * -1

        If toffsetcalc < -120 Then
            toffsetcalc = -120
        End If

        Calendar1.TimeUnitsOffset = toffsetcalc
    End Sub

    Private Sub MinutenToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles MinutenToolStripMenuItem3.Click
        Calendar1.TimeScale = TimeScales.Minutes15
        Calendar1.Font = New Font(Calendar1.Font.FontFamily, 9)

        If pw.debug = True Then
            log("uckale#43:: Kalender:Zeitspanne auf 15 Minuten geändert")
        End If

        toffset = 15

        ansichterneuern()


        Dim toffsetcalc As Integer = 0

        toffsetcalc = Now.Hour - 1

        ' Factor 4: at 14:xx it gives -52, and results stay between -28 and -60.
        toffsetcalc = toffsetcalc * 4
        If toffsetcalc < 28 Then
            toffsetcalc = 28
        End If

        toffsetcalc = toffsetcalc * -1

        If toffsetcalc < -60 Then
            toffsetcalc = -60
        End If

        Calendar1.TimeUnitsOffset = toffsetcalc
    End Sub


End Class
