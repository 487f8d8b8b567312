' Keeps a live preview of text labels in step with the form's input controls. Checkboxes show or
' hide single labels, pairs of numeric x and y controls place them, size controls set their Arial
' font, and four text boxes copy their text into labels. Positions are each numeric value doubled
' in pixels, and font sizes are each value halved in points. The handlers keep no state of their
' own: the controls are the only shared state. Each x or y handler rereads both controls of its
' pair, so the result does not depend on which one fired.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mirrors the checkbox onto Label16's visibility. Hiding the label leaves its position, font
    ''' and text untouched, so checking the box again brings it back exactly as it was last placed
    ''' and sized.
    ''' </summary>
    Private Sub cbabsenderleiste_CheckedChanged(sender As Object, e As EventArgs) Handles cbabsenderleiste.CheckedChanged
        If cbabsenderleiste.Checked = True Then
            Label16.Visible = True
        Else
            Label16.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Places Label16 at twice the two numeric values, in pixels relative to the label's container.
    ''' For example, x = 30 and y = 12 put its top-left corner at (60, 24).
    ''' </summary>
    Private Sub Numabsleistex_ValueChanged(sender As Object, e As EventArgs) Handles Numabsleistex.ValueChanged
        ' Value is Decimal, so the doubled values are narrowed to Integer for Point, which only
        ' compiles with Option Strict Off. A fractional product such as 10.25 * 2 = 20.5 rounds to
        ' the even neighbour 20, and a product beyond the Integer range raises an
        ' OverflowException.
        Label16.Location = New System.Drawing.Point(Numabsleistex.Value * 2, Numabsleistey.Value * 2)
    End Sub

    ''' <summary>
    ''' Does the same computation as the x handler. Because each handler reads the other control's
    ''' current value, changing one control alone moves the label along that axis only.
    ''' </summary>
    Private Sub Numabsleistey_ValueChanged(sender As Object, e As EventArgs) Handles Numabsleistey.ValueChanged
        Label16.Location = New System.Drawing.Point(Numabsleistex.Value * 2, Numabsleistey.Value * 2)
    End Sub

    ''' <summary>
    ''' Sets Label16's font to regular Arial at half the control's value in points, so 20 gives 10
    ''' pt. The value must stay above 0, because a size of 0 makes the Font constructor throw an
    ''' ArgumentException.
    ''' </summary>
    Private Sub Numabsgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsgroesse.ValueChanged
        ' The Decimal quotient is converted to Single, so odd values give half points (21 gives
        ' 10.5 pt). A new Font object replaces the label's previous one on every change.
        Label16.Font = New Font("Arial", Numabsgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label21 follows Numfirmax and Numfirmay with the same doubling as Label16. This pair decides
    ''' only the location, while Numfirmagroesse further down sets the font size.
    ''' </summary>
    Private Sub Numfirmax_ValueChanged(sender As Object, e As EventArgs) Handles Numfirmax.ValueChanged
        Label21.Location = New System.Drawing.Point(Numfirmax.Value * 2, Numfirmay.Value * 2)
    End Sub

    ''' <summary>
    ''' Recomputes the whole point from both controls, not just y, so the two handlers of the pair
    ''' can never leave the label at mixed old and new coordinates.
    ''' </summary>
    Private Sub Numfirmay_ValueChanged(sender As Object, e As EventArgs) Handles Numfirmay.ValueChanged
        Label21.Location = New System.Drawing.Point(Numfirmax.Value * 2, Numfirmay.Value * 2)
    End Sub

    ''' <summary>
    ''' Label37 is placed by Numnamex and Numnamey. Its font comes from Numnamegroesse, so a label's
    ''' three settings live in separate handlers that are spread through the class.
    ''' </summary>
    Private Sub Numnamex_ValueChanged(sender As Object, e As EventArgs) Handles Numnamex.ValueChanged
        Label37.Location = New System.Drawing.Point(Numnamex.Value * 2, Numnamey.Value * 2)
    End Sub

    Private Sub Numnamey_ValueChanged(sender As Object, e As EventArgs) Handles Numnamey.ValueChanged
        Label37.Location = New System.Drawing.Point(Numnamex.Value * 2, Numnamey.Value * 2)
    End Sub

    ''' <summary>
    ''' Label38 uses the same x and y doubling. For example, Numstrx = 5 and Numstry = 40 put it at
    ''' (10, 80).
    ''' </summary>
    Private Sub Numstrx_ValueChanged(sender As Object, e As EventArgs) Handles Numstrx.ValueChanged
        Label38.Location = New System.Drawing.Point(Numstrx.Value * 2, Numstry.Value * 2)
    End Sub

    Private Sub Numstry_ValueChanged(sender As Object, e As EventArgs) Handles Numstry.ValueChanged
        Label38.Location = New System.Drawing.Point(Numstrx.Value * 2, Numstry.Value * 2)
    End Sub

    ''' <summary>
    ''' Label39 is positioned from Numstadtx and Numstadty, and Numstadtgroesse sets its size.
    ''' </summary>
    Private Sub Numstadtx_ValueChanged(sender As Object, e As EventArgs) Handles Numstadtx.ValueChanged
        Label39.Location = New System.Drawing.Point(Numstadtx.Value * 2, Numstadty.Value * 2)
    End Sub

    Private Sub Numstadty_ValueChanged(sender As Object, e As EventArgs) Handles Numstadty.ValueChanged
        Label39.Location = New System.Drawing.Point(Numstadtx.Value * 2, Numstadty.Value * 2)
    End Sub

    ''' <summary>
    ''' Label40 is positioned from Numlandx and Numlandy, and Numlandgroesse sets its size.
    ''' </summary>
    Private Sub Numlandx_ValueChanged(sender As Object, e As EventArgs) Handles Numlandx.ValueChanged
        Label40.Location = New System.Drawing.Point(Numlandx.Value * 2, Numlandy.Value * 2)
    End Sub

    Private Sub Numlandy_ValueChanged(sender As Object, e As EventArgs) Handles Numlandy.ValueChanged
        Label40.Location = New System.Drawing.Point(Numlandx.Value * 2, Numlandy.Value * 2)
    End Sub

    ''' <summary>
    ''' Changes only Label21's font. Its Location is not recomputed here, so the top-left corner
    ''' stays wherever its x and y pair last put it.
    ''' </summary>
    Private Sub Numfirmagroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numfirmagroesse.ValueChanged
        Label21.Font = New Font("Arial", Numfirmagroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Half-point scaling again: Numnamegroesse = 24 gives Label37 a 12 pt font.
    ''' </summary>
    Private Sub Numnamegroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numnamegroesse.ValueChanged
        Label37.Font = New Font("Arial", Numnamegroesse.Value / 2, FontStyle.Regular)
    End Sub

    Private Sub Numstrgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numstrgroesse.ValueChanged
        Label38.Font = New Font("Arial", Numstrgroesse.Value / 2, FontStyle.Regular)
    End Sub

    Private Sub Numstadtgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numstadtgroesse.ValueChanged
        Label39.Font = New Font("Arial", Numstadtgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Sets Label40's font. Like every size handler here, it assumes a positive value, since Font
    ''' rejects a zero or negative size.
    ''' </summary>
    Private Sub Numlandgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numlandgroesse.ValueChanged
        Label40.Font = New Font("Arial", Numlandgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' CheckBox1 shows or hides Label76, which the Numabsfirma handlers below position and size.
    ''' Toggling visibility never resets those settings.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Label76.Visible = True
        Else
            Label76.Visible = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Label77.Visible = True
        Else
            Label77.Visible = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            Label78.Visible = True
        Else
            Label78.Visible = False
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            Label79.Visible = True
        Else
            Label79.Visible = False
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            Label80.Visible = True
        Else
            Label80.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The checkbox numbers do not follow the label order: CheckBox10 drives Label81, CheckBox9
    ''' drives Label82, and so on downward. Only the Handles clause decides which box controls which
    ''' label.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            Label81.Visible = True
        Else
            Label81.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox9 toggles Label82, which Numabsfaxx, Numabsfaxy and Numabsfaxgroesse position and
    ''' size.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            Label82.Visible = True
        Else
            Label82.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox8 toggles Label83, which is placed by the Numabsemail handlers.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            Label83.Visible = True
        Else
            Label83.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox7 toggles Label84, which is placed by the Numabsinternet handlers.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            Label84.Visible = True
        Else
            Label84.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets Label76's font from Numabsfirmagroesse; a value of 18 gives 9 pt.
    ''' </summary>
    Private Sub Numabsfirmagroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsfirmagroesse.ValueChanged
        Label76.Font = New Font("Arial", Numabsfirmagroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Positions Label76 from Numabsfirmax and Numabsfirmay; values of 50 and 10 give the point
    ''' (100, 20).
    ''' </summary>
    Private Sub Numabsfirmax_ValueChanged(sender As Object, e As EventArgs) Handles Numabsfirmax.ValueChanged
        Label76.Location = New System.Drawing.Point(Numabsfirmax.Value * 2, Numabsfirmay.Value * 2)
    End Sub

    Private Sub Numabsfirmay_ValueChanged(sender As Object, e As EventArgs) Handles Numabsfirmay.ValueChanged
        Label76.Location = New System.Drawing.Point(Numabsfirmax.Value * 2, Numabsfirmay.Value * 2)
    End Sub

    ''' <summary>
    ''' Label77's position pair. Its visibility is switched separately by CheckBox2.
    ''' </summary>
    Private Sub Numabsnamex_ValueChanged(sender As Object, e As EventArgs) Handles Numabsnamex.ValueChanged
        Label77.Location = New System.Drawing.Point(Numabsnamex.Value * 2, Numabsnamey.Value * 2)
    End Sub

    Private Sub Numabsnamey_ValueChanged(sender As Object, e As EventArgs) Handles Numabsnamey.ValueChanged
        Label77.Location = New System.Drawing.Point(Numabsnamex.Value * 2, Numabsnamey.Value * 2)
    End Sub

    Private Sub Numabsnamegroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsnamegroesse.ValueChanged
        Label77.Font = New Font("Arial", Numabsnamegroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label78's position pair. Its visibility is switched separately by CheckBox3.
    ''' </summary>
    Private Sub Numabsstrx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsstrx.ValueChanged
        Label78.Location = New System.Drawing.Point(Numabsstrx.Value * 2, Numabsstry.Value * 2)
    End Sub

    Private Sub Numabsstry_ValueChanged(sender As Object, e As EventArgs) Handles Numabsstry.ValueChanged
        Label78.Location = New System.Drawing.Point(Numabsstrx.Value * 2, Numabsstry.Value * 2)
    End Sub

    Private Sub Numabsstrgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsstrgroesse.ValueChanged
        Label78.Font = New Font("Arial", Numabsstrgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' The x and y controls for Label79 are spelled Numeabsstadtx and Numeabsstadty, while its size
    ''' control is Numabsstadtgroesse. A search for one spelling will miss the other, but all three
    ''' target Label79.
    ''' </summary>
    Private Sub Numeabsstadtx_ValueChanged(sender As Object, e As EventArgs) Handles Numeabsstadtx.ValueChanged
        Label79.Location = New System.Drawing.Point(Numeabsstadtx.Value * 2, Numeabsstadty.Value * 2)
    End Sub

    Private Sub Numeabsstadty_ValueChanged(sender As Object, e As EventArgs) Handles Numeabsstadty.ValueChanged
        Label79.Location = New System.Drawing.Point(Numeabsstadtx.Value * 2, Numeabsstadty.Value * 2)
    End Sub

    Private Sub Numabsstadtgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsstadtgroesse.ValueChanged
        Label79.Font = New Font("Arial", Numabsstadtgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Sets Label80's font. The size handler for Label80 comes before its position handlers here,
    ''' but the order of methods in the class has no effect on behaviour.
    ''' </summary>
    Private Sub Numabslandgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabslandgroesse.ValueChanged
        Label80.Font = New Font("Arial", Numabslandgroesse.Value / 2, FontStyle.Regular)
    End Sub

    Private Sub Numabslandx_ValueChanged(sender As Object, e As EventArgs) Handles Numabslandx.ValueChanged
        Label80.Location = New System.Drawing.Point(Numabslandx.Value * 2, Numabslandy.Value * 2)
    End Sub

    Private Sub Numabslandy_ValueChanged(sender As Object, e As EventArgs) Handles Numabslandy.ValueChanged
        Label80.Location = New System.Drawing.Point(Numabslandx.Value * 2, Numabslandy.Value * 2)
    End Sub

    ''' <summary>
    ''' Label81 is positioned from Numabstelx and Numabstely, and CheckBox10 shows or hides it.
    ''' </summary>
    Private Sub Numabstelx_ValueChanged(sender As Object, e As EventArgs) Handles Numabstelx.ValueChanged
        Label81.Location = New System.Drawing.Point(Numabstelx.Value * 2, Numabstely.Value * 2)
    End Sub

    Private Sub Numabstely_ValueChanged(sender As Object, e As EventArgs) Handles Numabstely.ValueChanged
        Label81.Location = New System.Drawing.Point(Numabstelx.Value * 2, Numabstely.Value * 2)
    End Sub

    Private Sub Numabstelgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabstelgroesse.ValueChanged
        Label81.Font = New Font("Arial", Numabstelgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label82 is positioned from Numabsfaxx and Numabsfaxy, each value doubled into pixels.
    ''' </summary>
    Private Sub Numabsfaxx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsfaxx.ValueChanged
        Label82.Location = New System.Drawing.Point(Numabsfaxx.Value * 2, Numabsfaxy.Value * 2)
    End Sub

    Private Sub Numabsfaxy_ValueChanged(sender As Object, e As EventArgs) Handles Numabsfaxy.ValueChanged
        Label82.Location = New System.Drawing.Point(Numabsfaxx.Value * 2, Numabsfaxy.Value * 2)
    End Sub

    Private Sub Numabsfaxgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsfaxgroesse.ValueChanged
        Label82.Font = New Font("Arial", Numabsfaxgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label83 is positioned from Numabsemailx and Numabsemaily.
    ''' </summary>
    Private Sub Numabsemailx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsemailx.ValueChanged
        Label83.Location = New System.Drawing.Point(Numabsemailx.Value * 2, Numabsemaily.Value * 2)
    End Sub

    Private Sub Numabsemaily_ValueChanged(sender As Object, e As EventArgs) Handles Numabsemaily.ValueChanged
        Label83.Location = New System.Drawing.Point(Numabsemailx.Value * 2, Numabsemaily.Value * 2)
    End Sub

    Private Sub Numabsemailgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsemailgroesse.ValueChanged
        Label83.Font = New Font("Arial", Numabsemailgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label84 is positioned from Numabsinternetx and Numabsinternety.
    ''' </summary>
    Private Sub Numabsinternetx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsinternetx.ValueChanged
        Label84.Location = New System.Drawing.Point(Numabsinternetx.Value * 2, Numabsinternety.Value * 2)
    End Sub

    Private Sub Numabsinternety_ValueChanged(sender As Object, e As EventArgs) Handles Numabsinternety.ValueChanged
        Label84.Location = New System.Drawing.Point(Numabsinternetx.Value * 2, Numabsinternety.Value * 2)
    End Sub

    Private Sub Numabsinternetgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsinternetgroesse.ValueChanged
        Label84.Font = New Font("Arial", Numabsinternetgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label86 is positioned from Numabsbankx and Numabsbanky. Its visibility checkbox is
    ''' CheckBox6, which is handled much further down.
    ''' </summary>
    Private Sub Numabsbankx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsbankx.ValueChanged
        Label86.Location = New System.Drawing.Point(Numabsbankx.Value * 2, Numabsbanky.Value * 2)
    End Sub

    Private Sub Numabsbanky_ValueChanged(sender As Object, e As EventArgs) Handles Numabsbanky.ValueChanged
        Label86.Location = New System.Drawing.Point(Numabsbankx.Value * 2, Numabsbanky.Value * 2)
    End Sub

    Private Sub Numabsbankgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsbankgroesse.ValueChanged
        Label86.Font = New Font("Arial", Numabsbankgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label87 is positioned from Numabsblzx and Numabsblzy, and CheckBox15 shows or hides it.
    ''' </summary>
    Private Sub Numabsblzx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsblzx.ValueChanged
        Label87.Location = New System.Drawing.Point(Numabsblzx.Value * 2, Numabsblzy.Value * 2)
    End Sub

    Private Sub Numabsblzy_ValueChanged(sender As Object, e As EventArgs) Handles Numabsblzy.ValueChanged
        Label87.Location = New System.Drawing.Point(Numabsblzx.Value * 2, Numabsblzy.Value * 2)
    End Sub

    Private Sub Numabsblzgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsblzgroesse.ValueChanged
        Label87.Font = New Font("Arial", Numabsblzgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label88 is positioned from Numabskontox and Numabskontoy, and CheckBox14 shows or hides it.
    ''' </summary>
    Private Sub Numabskontox_ValueChanged(sender As Object, e As EventArgs) Handles Numabskontox.ValueChanged
        Label88.Location = New System.Drawing.Point(Numabskontox.Value * 2, Numabskontoy.Value * 2)
    End Sub

    Private Sub Numabskontoy_ValueChanged(sender As Object, e As EventArgs) Handles Numabskontoy.ValueChanged
        Label88.Location = New System.Drawing.Point(Numabskontox.Value * 2, Numabskontoy.Value * 2)
    End Sub

    Private Sub Numabskontogroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabskontogroesse.ValueChanged
        Label88.Font = New Font("Arial", Numabskontogroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label89 is positioned from Numabsibanx and Numabsibany, and CheckBox13 shows or hides it.
    ''' </summary>
    Private Sub Numabsibanx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsibanx.ValueChanged
        Label89.Location = New System.Drawing.Point(Numabsibanx.Value * 2, Numabsibany.Value * 2)
    End Sub

    Private Sub Numabsibany_ValueChanged(sender As Object, e As EventArgs) Handles Numabsibany.ValueChanged
        Label89.Location = New System.Drawing.Point(Numabsibanx.Value * 2, Numabsibany.Value * 2)
    End Sub

    Private Sub Numabsibangroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsibangroesse.ValueChanged
        Label89.Font = New Font("Arial", Numabsibangroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label90 is positioned from Numabsbicx and Numabsbicy, and CheckBox12 shows or hides it.
    ''' </summary>
    Private Sub Numabsbicx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsbicx.ValueChanged
        Label90.Location = New System.Drawing.Point(Numabsbicx.Value * 2, Numabsbicy.Value * 2)
    End Sub

    Private Sub Numabsbicy_ValueChanged(sender As Object, e As EventArgs) Handles Numabsbicy.ValueChanged
        Label90.Location = New System.Drawing.Point(Numabsbicx.Value * 2, Numabsbicy.Value * 2)
    End Sub

    Private Sub Numabsbicgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsbicgroesse.ValueChanged
        Label90.Font = New Font("Arial", Numabsbicgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label91 is positioned from Numabskundenrx and Numabskundenry, and CheckBox11 shows or hides
    ''' it.
    ''' </summary>
    Private Sub Numabskundenrx_ValueChanged(sender As Object, e As EventArgs) Handles Numabskundenrx.ValueChanged
        Label91.Location = New System.Drawing.Point(Numabskundenrx.Value * 2, Numabskundenry.Value * 2)
    End Sub

    Private Sub Numabskundenry_ValueChanged(sender As Object, e As EventArgs) Handles Numabskundenry.ValueChanged
        Label91.Location = New System.Drawing.Point(Numabskundenrx.Value * 2, Numabskundenry.Value * 2)
    End Sub

    Private Sub Numabskundenrgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabskundenrgroesse.ValueChanged
        Label91.Font = New Font("Arial", Numabskundenrgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label92 is positioned from Numabsdatumx and Numabsdatumy, and CheckBox16 shows or hides it.
    ''' </summary>
    Private Sub Numabsdatumx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsdatumx.ValueChanged
        Label92.Location = New System.Drawing.Point(Numabsdatumx.Value * 2, Numabsdatumy.Value * 2)
    End Sub

    Private Sub Numabsdatumy_ValueChanged(sender As Object, e As EventArgs) Handles Numabsdatumy.ValueChanged
        Label92.Location = New System.Drawing.Point(Numabsdatumx.Value * 2, Numabsdatumy.Value * 2)
    End Sub

    Private Sub Numabsdatumgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsdatumgroesse.ValueChanged
        Label92.Font = New Font("Arial", Numabsdatumgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label93 is positioned from Numabsrgnrx and Numabsrgnry, and CheckBox17 shows or hides it.
    ''' </summary>
    Private Sub Numabsrgnrx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsrgnrx.ValueChanged
        Label93.Location = New System.Drawing.Point(Numabsrgnrx.Value * 2, Numabsrgnry.Value * 2)
    End Sub

    Private Sub Numabsrgnry_ValueChanged(sender As Object, e As EventArgs) Handles Numabsrgnry.ValueChanged
        Label93.Location = New System.Drawing.Point(Numabsrgnrx.Value * 2, Numabsrgnry.Value * 2)
    End Sub

    ''' <summary>
    ''' Sets Label93's font at half its control's value. For example, 16 gives 8 pt.
    ''' </summary>
    Private Sub Numabsrgnrgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsrgnrgroesse.ValueChanged
        Label93.Font = New Font("Arial", Numabsrgnrgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' CheckBox6 toggles Label86, the label placed by the Numabsbank handlers above.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            Label86.Visible = True
        Else
            Label86.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' From here the pairing runs backwards: CheckBox15 through CheckBox11 drive Label87 through
    ''' Label91 in rising label order.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            Label87.Visible = True
        Else
            Label87.Visible = False
        End If
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            Label88.Visible = True
        Else
            Label88.Visible = False
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            Label89.Visible = True
        Else
            Label89.Visible = False
        End If
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            Label90.Visible = True
        Else
            Label90.Visible = False
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then
            Label91.Visible = True
        Else
            Label91.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox16 and CheckBox17 break the descending pattern and map in ascending order to Label92
    ''' and Label93.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            Label92.Visible = True
        Else
            Label92.Visible = False
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = True Then
            Label93.Visible = True
        Else
            Label93.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox19 toggles Label106, which the Numabsstnr handlers position and size.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            Label106.Visible = True
        Else
            Label106.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox18 toggles Label107, which the Numabsustid handlers position.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            Label107.Visible = True
        Else
            Label107.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox23 through CheckBox20 toggle Label108 through Label111. The abstb text boxes further
    ''' down fill in the text of these same four labels.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.Checked = True Then
            Label108.Visible = True
        Else
            Label108.Visible = False
        End If
    End Sub

    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = True Then
            Label109.Visible = True
        Else
            Label109.Visible = False
        End If
    End Sub

    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = True Then
            Label110.Visible = True
        Else
            Label110.Visible = False
        End If
    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            Label111.Visible = True
        Else
            Label111.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the text box's full content into Label108 on every edit, so the label always mirrors
    ''' the box. Clearing the box leaves an empty label, which stays visible as long as CheckBox23
    ''' is checked.
    ''' </summary>
    Private Sub abstb1_TextChanged(sender As Object, e As EventArgs) Handles abstb1.TextChanged
        Label108.Text = abstb1.Text
    End Sub

    ''' <summary>
    ''' Label109 mirrors abstb2 in the same way. Its visibility is governed independently by
    ''' CheckBox22.
    ''' </summary>
    Private Sub abstb2_TextChanged(sender As Object, e As EventArgs) Handles abstb2.TextChanged
        Label109.Text = abstb2.Text
    End Sub

    ''' <summary>
    ''' Label110 mirrors abstb3. Its visibility is governed independently by CheckBox21.
    ''' </summary>
    Private Sub abstb3_TextChanged(sender As Object, e As EventArgs) Handles abstb3.TextChanged
        Label110.Text = abstb3.Text
    End Sub

    ''' <summary>
    ''' Label111 mirrors abstb4. Its visibility is governed independently by CheckBox20.
    ''' </summary>
    Private Sub abstb4_TextChanged(sender As Object, e As EventArgs) Handles abstb4.TextChanged
        Label111.Text = abstb4.Text
    End Sub

    ''' <summary>
    ''' Positions Label106 from Numabsstnrx and Numabsstnry using the same Decimal-to-Integer
    ''' doubling as the other position handlers.
    ''' </summary>
    Private Sub Numabsstnrx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsstnrx.ValueChanged
        Label106.Location = New System.Drawing.Point(Numabsstnrx.Value * 2, Numabsstnry.Value * 2)
    End Sub

    Private Sub Numabsstnry_ValueChanged(sender As Object, e As EventArgs) Handles Numabsstnry.ValueChanged
        Label106.Location = New System.Drawing.Point(Numabsstnrx.Value * 2, Numabsstnry.Value * 2)
    End Sub

    ''' <summary>
    ''' Sets Label106's font at half the value of Numabsstnrgroesse. The value must remain positive
    ''' for the Font constructor to accept it.
    ''' </summary>
    Private Sub Numabsstnrgroesse_ValueChanged(sender As Object, e As EventArgs) Handles Numabsstnrgroesse.ValueChanged
        Label106.Font = New Font("Arial", Numabsstnrgroesse.Value / 2, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Positions Label107 from Numabsustidx and Numabsustidy. For example, 7 and 33 give the point
    ''' (14, 66).
    ''' </summary>
    Private Sub Numabsustidx_ValueChanged(sender As Object, e As EventArgs) Handles Numabsustidx.ValueChanged
        Label107.Location = New System.Drawing.Point(Numabsustidx.Value * 2, Numabsustidy.Value * 2)
    End Sub

    ''' <summary>
    ''' Rereads both of Label107's controls, exactly like its x counterpart, so either one can
    ''' change first.
    ''' </summary>
    Private Sub Numabsustidy_ValueChanged(sender As Object, e As EventArgs) Handles Numabsustidy.ValueChanged
        Label107.Location = New System.Drawing.Point(Numabsustidx.Value * 2, Numabsustidy.Value * 2)
    End Sub
End Class
