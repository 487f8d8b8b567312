Imports System.Diagnostics
Imports System.IO

Namespace BonPrinterUtilities

    ' Baut den ESC/POS-Datenstrom eines Kassenbons im Speicher auf.
    Public Class EscPosPrinter

        ''' <summary>
        ''' Each value is the byte sent after ESC a: 0 left, 1 centred, 2 right.
        ''' </summary>
        Public Enum Alignment
            Left = 0
            Center = 1
            Right = 2
        End Enum

        ''' <summary>
        ''' The enum value is sent unchanged as the argument of ESC t. It selects the printer's
        ''' character table, which has to match the encoding that Write uses.
        ''' </summary>
        Public Enum PrinterCodepage
            Cp1252 = 16
        End Enum

        ''' <summary>
        ''' Collects every command and text byte in call order. Nothing ever empties it, so one
        ''' instance builds exactly one receipt.
        ''' </summary>
        Private ReadOnly puffer As New List(Of Byte)
        ''' <summary>
        ''' Write turns strings into bytes with this encoding, Windows-1252.
        ''' </summary>
        Private kodierung As Text.Encoding = Text.Encoding.GetEncoding(1252)

        ''' <summary>
        ''' ESC @ (27, 64) resets the printer, so every buffer begins with a reset before any
        ''' formatting.
        ''' </summary>
        Public Sub New()
            Befehl(27, 64)
        End Sub

        Private Sub Befehl(ParamArray bytes() As Byte)
            puffer.AddRange(bytes)
        End Sub

        ''' <summary>
        ''' Sets the text encoding to code page 1252 and sends ESC t with the enum value. Calling it
        ''' before any Write keeps the bytes and the printer's table in step.
        ''' </summary>
        Public Sub SetCodepage(ByVal codepage As PrinterCodepage)
            kodierung = Text.Encoding.GetEncoding(1252)
            Befehl(27, 116, CByte(codepage))
        End Sub

        Public Sub SetAlignment(ByVal ausrichtung As Alignment)
            Befehl(27, 97, CByte(ausrichtung))
        End Sub

        ''' <summary>
        ''' GS ! takes the width in bits 4-6 and the height in bits 0-2, each masked to 0..7. For
        ''' example, hoehe 1 and breite 1 give (1 &lt;&lt; 4) Or 1 = 17, and 9 wraps to 1 because 9
        ''' And 7 = 1.
        ''' </summary>
        Public Sub SetFontSize(ByVal hoehe As Integer, ByVal breite As Integer)
            Befehl(29, 33, CByte(((breite And 7) << 4) Or (hoehe And 7)))
        End Sub

        ''' <summary>
        ''' ESC - argument: 0 is off, 1 is a one-dot line, 2 is a two-dot line.
        ''' </summary>
        Public Sub SetUnderline(ByVal an As Boolean, ByVal dick As Boolean)
            Befehl(27, 45, CByte(If(an, If(dick, 2, 1), 0)))
        End Sub

        ''' <summary>
        ''' GS h sets the barcode height in dots. CByte throws OverflowException for values outside
        ''' 0..255.
        ''' </summary>
        Public Sub SetBarcodeHeight(ByVal hoehe As Integer)
            Befehl(29, 104, CByte(hoehe))
        End Sub

        ''' <summary>
        ''' Appends the encoded text with no line feed, so several calls print on the same line.
        ''' </summary>
        Public Sub Write(ByVal text As String)
            puffer.AddRange(kodierung.GetBytes(text))
        End Sub

        ''' <summary>
        ''' Line feed (10) after the text. With no argument it only advances one line.
        ''' </summary>
        Public Sub WriteLine(Optional ByVal text As String = "")
            Write(text)
            Befehl(10)
        End Sub

        ' Rasterbild (GS v 0): ein Bit je Punkt, dunkle Punkte werden gedruckt.
        Public Sub PrintImage(ByVal bild As Bitmap)
            ' Rounds the width up to whole bytes, for example 385 pixels give (385 + 7) \ 8 = 49
            ' bytes.
            Dim bytesJeZeile As Integer = (bild.Width + 7) \ 8
            ' GS v 0 header with mode 0, then width in bytes and height in dots, each low byte
            ' first. A width of 75 bytes gives 75, 0 and a height of 300 gives 44, 1.
            Befehl(29, 118, 48, 0, CByte(bytesJeZeile Mod 256), CByte(bytesJeZeile \ 256), CByte(bild.Height Mod 256), CByte(bild.Height \ 256))
            For y As Integer = 0 To bild.Height - 1
                ' A new zero-filled array for each row, so every dot starts unprinted.
                Dim zeile(bytesJeZeile - 1) As Byte
                For x As Integer = 0 To bild.Width - 1
                    Dim c As Color = bild.GetPixel(x, y)
                    ' Dot prints when alpha exceeds 127 and the weighted brightness (weights times
                    ' 1000) is below 128000, i.e. brightness under 128. Transparent pixels stay
                    ' blank. Bits go most significant first: x = 9 sets 64 in byte 1.
                    If c.A > 127 AndAlso (c.R * 299 + c.G * 587 + c.B * 114) < 128000 Then zeile(x \ 8) = zeile(x \ 8) Or CByte(128 >> (x Mod 8))
                Next
                puffer.AddRange(zeile)
            Next
            ' Line feed after the raster so following text starts below the image.
            Befehl(10)
        End Sub

        ''' <summary>
        ''' GS V with 65 gives a full cut and 66 a partial cut. The final 0 is the feed amount used
        ''' with mode 66.
        ''' </summary>
        Public Sub CutPaper(ByVal teilschnitt As Boolean)
            Befehl(29, 86, CByte(If(teilschnitt, 66, 65)), 0)
        End Sub

        ' ESC p: Impuls an Pin 5 (True) oder Pin 2 (False), Zeiten in 2-ms-Schritten.
        Public Sub SendDrawerKickoutPulse(ByVal pin5 As Boolean, ByVal einZeit As Byte, ByVal ausZeit As Byte)
            ' ESC p takes the pin selector (0 or 1), then on-time and off-time bytes passed
            ' through unchanged.
            Befehl(27, 112, CByte(If(pin5, 1, 0)), einZeit, ausZeit)
        End Sub

        ''' <summary>
        ''' Returns a copy of everything appended so far. The buffer stays as it is, so a later call
        ''' also contains the earlier bytes.
        ''' </summary>
        Public Function GetCurrentBuffer() As Byte()
            Return puffer.ToArray()
        End Function

    End Class

    ' Gibt Bytes unverändert als einen Druckauftrag an den benannten Drucker (CUPS: lp -o raw).
    Public Class RawPrinter
        Implements IDisposable

        ''' <summary>
        ''' Passed to lp -d for every document this instance creates.
        ''' </summary>
        Private ReadOnly druckername As String

        Public Sub New(ByVal druckername As String)
            Me.druckername = druckername
        End Sub

        ''' <summary>
        ''' Nothing reaches the printer here. The job is sent only when the returned stream is
        ''' disposed.
        ''' </summary>
        Public Function CreateDocument(ByVal dokumentname As String) As RawDocumentStream
            Return New RawDocumentStream(druckername, dokumentname)
        End Function

        ''' <summary>
        ''' Holds nothing to release. Each document stream sends and cleans up on its own.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>
        ''' Bytes written to this stream stay in memory until Dispose, which hands them to lp as one
        ''' job.
        ''' </summary>
        Public Class RawDocumentStream
            Inherits MemoryStream

            Private ReadOnly druckername, dokumentname As String
            ''' <summary>
            ''' Set before sending so a second Dispose call never submits the job again, even when
            ''' the first one threw.
            ''' </summary>
            Private gesendet As Boolean

            Friend Sub New(ByVal druckername As String, ByVal dokumentname As String)
                Me.druckername = druckername
                Me.dokumentname = dokumentname
            End Sub

            ''' <summary>
            ''' Sends only on an explicit Dispose (disposing True). Calling Dispose without writing
            ''' anything still starts an lp job.
            ''' </summary>
            Protected Overrides Sub Dispose(ByVal disposing As Boolean)
                If disposing AndAlso Not gesendet Then
                    gesendet = True
                    ' -o raw has lp pass the bytes unfiltered and -t sets the job title. Standard
                    ' input is redirected so the data can be piped to lp.
                    Dim start As New ProcessStartInfo("lp", "-d '" & druckername.Replace("'", "'\''") & "' -o raw -t '" & dokumentname.Replace("'", "'\''") & "'") With {.UseShellExecute = False, .RedirectStandardInput = True}
                    Using lp As Process = Process.Start(start)
                        ' GetBuffer can return an array larger than the content, so only Length
                        ' bytes are written.
                        lp.StandardInput.BaseStream.Write(GetBuffer(), 0, CInt(Length))
                        ' Closing stdin tells lp the data is complete. Without it lp would keep
                        ' waiting and WaitForExit would not return.
                        lp.StandardInput.Close()
                        lp.WaitForExit()
                        ' A non-zero exit code leaves Dispose as an IOException, so a Using block
                        ' around the document sees the failed job.
                        If lp.ExitCode <> 0 Then Throw New IOException("lp -d " & druckername & ": " & lp.ExitCode)
                    End Using
                End If
                MyBase.Dispose(disposing)
            End Sub
        End Class

    End Class

End Namespace
