' Drives a live layout preview: check boxes show or hide labels and picture boxes, and numeric
' controls move those labels and set their font size. Positions are the control values doubled
' into pixels, and font sizes are the values halved into points of regular Arial. The form's
' controls are the only state; the paired x and y handlers each read both coordinate controls, so
' a label ends at the same spot whichever control changes first. Labels placed at y 210 form one
' row where only x is adjustable, and Label152 takes its width cap from Label115, so the order of
' some edits matters.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckBox24 and CheckBox25 are kept as a pair with exactly one checked, and unchecking either
    ''' one rechecks the other. The two handlers call into each other through the Checked setter,
    ''' but the chain stops after one hop because setting Checked to its current value raises no
    ''' CheckedChanged; e.g. checking 24 clears 25, whose handler then sets 24 to True, which it
    ''' already is.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.Checked = True Then
            CheckBox25.Checked = False

        Else
            CheckBox25.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' Counterpart of the CheckBox24 handler; each relies on the other to restore the pair, so both
    ''' must change together.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        If CheckBox25.Checked = True Then
            CheckBox24.Checked = False

        Else
            CheckBox24.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' Visibility follows the check box directly, and the label keeps its position and font while
    ''' hidden, so the numeric controls still act on it.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        If CheckBox26.Checked = True Then
            Label117.Visible = True
        Else
            Label117.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Preview coordinates are the control values doubled into pixels, so x 20 and y 35 put the
    ''' label at (40, 70). Convert.ToInt32 on a Decimal rounds halves to even, so a value of 10.25
    ''' gives 20, not 21.
    ''' </summary>
    Private Sub Numabslieferbedx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabslieferbedx.ValueChanged
        Label117.Location = New Point(Convert.ToInt32(Numabslieferbedx.Value * 2), Convert.ToInt32(Numabslieferbedy.Value * 2))
    End Sub

    Private Sub Numabslieferbedy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabslieferbedy.ValueChanged
        Label117.Location = New Point(Convert.ToInt32(Numabslieferbedx.Value * 2), Convert.ToInt32(Numabslieferbedy.Value * 2))
    End Sub

    ''' <summary>
    ''' Font size is the value halved, so 20 gives 10-point Arial; the value must stay above zero
    ''' because Font rejects a size of zero. A Font cannot be resized, so each change builds a new
    ''' one.
    ''' </summary>
    Private Sub numabslieferbedgroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numabslieferbedgroesse.ValueChanged
        ' The inner Convert.ToDecimal receives a Decimal already and leaves the value unchanged.
        Label117.Font = New System.Drawing.Font("Arial", Convert.ToSingle(Convert.ToDecimal(numabslieferbedgroesse.Value / 2)), FontStyle.Regular)
    End Sub
    ''' <summary>
    ''' Label115 and Label152 move sideways together with y fixed at 210 and 240, so this handler
    ''' keeps Label152 30 pixels below Label115 at the same x; e.g. 25 puts them at (50, 210) and
    ''' (50, 240).
    ''' </summary>
    Private Sub Numrgdaten_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Numrgdaten.ValueChanged
        Label115.Location = New Point(Convert.ToInt32(Numrgdaten.Value * 2), Convert.ToInt32(Convert.ToDecimal(210)))
        Label152.Location = New Point(Convert.ToInt32(Numrgdaten.Value * 2), Convert.ToInt32(Convert.ToDecimal(240)))
    End Sub
    Private Sub CheckBox28_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = True Then
            Label120.Visible = True
        Else
            Label120.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same doubling as the other coordinate pairs, with both Numabskundennummer controls read on
    ''' each change.
    ''' </summary>
    Private Sub Numabskundennummerx_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Numabskundennummerx.ValueChanged
        Label120.Location = New Point(Convert.ToInt32(Numabskundennummerx.Value * 2), Convert.ToInt32(Numabskundennummery.Value * 2))
    End Sub
    Private Sub Numabskundennummery_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Numabskundennummery.ValueChanged
        Label120.Location = New Point(Convert.ToInt32(Numabskundennummerx.Value * 2), Convert.ToInt32(Numabskundennummery.Value * 2))
    End Sub
    Private Sub Numabskundennummergroesse_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Numabskundennummergroesse.ValueChanged
        Label120.Font = New System.Drawing.Font("Arial", Convert.ToSingle(Convert.ToDecimal(Numabskundennummergroesse.Value / 2)), FontStyle.Regular)
    End Sub


    Private Sub CheckBox29_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox29.CheckedChanged
        If CheckBox29.Checked = True Then
            Label125.Visible = True
        Else
            Label125.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Serves numvatx through its Handles clause, whatever its method name says; it pairs with
    ''' numvaty_ValueChanged below.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numvatx.ValueChanged
        Me.Label125.Location = New Point(Convert.ToInt32(numvatx.Value * 2), Convert.ToInt32(numvaty.Value * 2))
    End Sub
    Private Sub numvaty_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numvaty.ValueChanged
        Me.Label125.Location = New Point(Convert.ToInt32(numvatx.Value * 2), Convert.ToInt32(numvaty.Value * 2))
    End Sub
    Private Sub numvatgroesse_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numvatgroesse.ValueChanged
        ' No Convert.ToDecimal is needed here, since Decimal divided by Integer already yields
        ' Decimal in Visual Basic.
        Me.Label125.Font = New System.Drawing.Font("Arial", Convert.ToSingle(numvatgroesse.Value / 2), FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label128 follows the same pattern: numprojektx and numprojekty doubled, e.g. (15, 40) gives
    ''' (30, 80).
    ''' </summary>
    Private Sub numprojektx_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numprojektx.ValueChanged
        Label128.Location = New Point(Convert.ToInt32(numprojektx.Value * 2), Convert.ToInt32(numprojekty.Value * 2))
    End Sub
    Private Sub numprojekty_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numprojekty.ValueChanged
        Label128.Location = New Point(Convert.ToInt32(numprojektx.Value * 2), Convert.ToInt32(numprojekty.Value * 2))
    End Sub
    Private Sub numprojektgroesse_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numprojektgroesse.ValueChanged
        Me.Label128.Font = New System.Drawing.Font("Arial", Convert.ToSingle(numprojektgroesse.Value / 2), FontStyle.Regular)
    End Sub
    Private Sub CheckBox30_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            Label128.Visible = True
        Else
            Label128.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Label131 is placed from extratextfeldx and extratextfeldy, each handler reading both values.
    ''' </summary>
    Private Sub extratextfeldx_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles extratextfeldx.ValueChanged
        Label131.Location = New Point(Convert.ToInt32(Me.extratextfeldx.Value * 2), Convert.ToInt32(extratextfeldy.Value * 2))
    End Sub
    Private Sub extratextfeldy_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles extratextfeldy.ValueChanged
        Label131.Location = New Point(Convert.ToInt32(Me.extratextfeldx.Value * 2), Convert.ToInt32(extratextfeldy.Value * 2))
    End Sub
    Private Sub extratextfeldgroesse_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles extratextfeldgroesse.ValueChanged
        Me.Label131.Font = New System.Drawing.Font("Arial", Convert.ToSingle(extratextfeldgroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub CheckBox31_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.Checked = True Then
            Me.Label131.Visible = True
        Else
            Me.Label131.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' One check box governs both Label135 and Label136, so the pair is always shown or hidden
    ''' together.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked = True Then
            Label135.Visible = True
            Label136.Visible = True
        Else
            Label135.Visible = False
            Label136.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Label135 and Label136 share the x from Numfalzx and take their own y from Numfalz1y and
    ''' Numfalz2y. Each of the three handlers sets both labels, so a change to any one control
    ''' leaves the pair consistent; x 5, y1 100 and y2 200 give (10, 200) and (10, 400).
    ''' </summary>
    Private Sub Numfalzx_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Numfalzx.ValueChanged
        Me.Label135.Location = New Point(Convert.ToInt32(Numfalzx.Value * 2), Convert.ToInt32(Numfalz1y.Value * 2))
        Me.Label136.Location = New Point(Convert.ToInt32(Numfalzx.Value * 2), Convert.ToInt32(Numfalz2y.Value * 2))
    End Sub

    Private Sub Numfalz1y_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Numfalz1y.ValueChanged
        Me.Label135.Location = New Point(Convert.ToInt32(Numfalzx.Value * 2), Convert.ToInt32(Numfalz1y.Value * 2))
        Me.Label136.Location = New Point(Convert.ToInt32(Numfalzx.Value * 2), Convert.ToInt32(Numfalz2y.Value * 2))

    End Sub


    Private Sub Numfalz2y_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Numfalz2y.ValueChanged
        Me.Label135.Location = New Point(Convert.ToInt32(Numfalzx.Value * 2), Convert.ToInt32(Numfalz1y.Value * 2))
        Me.Label136.Location = New Point(Convert.ToInt32(Numfalzx.Value * 2), Convert.ToInt32(Numfalz2y.Value * 2))
    End Sub

    ''' <summary>
    ''' Label16 previews a sample sender line with the separator text placed between its three
    ''' parts; with " | " it reads "Musterfirma | Musterstr. 1 | 01234 Musterstadt", and an empty
    ''' separator runs the parts together.
    ''' </summary>
    Private Sub abstrennzeichen_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles abstrennzeichen.TextChanged
        Me.Label16.Text = "Musterfirma" + abstrennzeichen.Text + "Musterstr. 1" + abstrennzeichen.Text + "01234 Musterstadt"
    End Sub
    Private Sub cbgesamtnetto_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbgesamtnetto.CheckedChanged
    End Sub

    ''' <summary>
    ''' Serves cbpos through its Handles clause, whatever its method name says.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbpos.CheckedChanged
        If cbpos.Checked = True Then
            Label138.Visible = True
        Else
            Label138.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Serves cbmenge, again despite its method name.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbmenge.CheckedChanged
        If cbmenge.Checked = True Then
            Label139.Visible = True
        Else
            Label139.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Labels at y 210 share one row and only their x is adjustable, e.g. numposx 30 gives (60,
    ''' 210); Convert.ToInt32(Convert.ToDecimal(210)) is just 210.
    ''' </summary>
    Private Sub numposx_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numposx.ValueChanged
        Me.Label138.Location = New Point(Convert.ToInt32(numposx.Value * 2), Convert.ToInt32(Convert.ToDecimal(210)))
    End Sub
    Private Sub nummengex_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nummengex.ValueChanged
        Label139.Location = New Point(Convert.ToInt32(nummengex.Value * 2), Convert.ToInt32(Convert.ToDecimal(210)))
    End Sub
    Private Sub cbeinzelsteuer_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbeinzelsteuer.CheckedChanged
        If cbeinzelsteuer.Checked = True Then
            Label142.Visible = True
        Else
            Label142.Visible = False
        End If


    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Only Label115's visibility comes from here; its x comes from Numrgdaten and its width cap
    ''' from numrgdatenrand.
    ''' </summary>
    Private Sub cbartikeldaten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbartikeldaten.CheckedChanged
        If cbartikeldaten.Checked = True Then
            Label115.Visible = True
        Else
            Label115.Visible = False
        End If
    End Sub

    Private Sub cbpreis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbpreis.CheckedChanged
        If cbpreis.Checked = True Then
            Label146.Visible = True
        Else
            Label146.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Label142 joins the y 210 row at twice numeinzelsteuerx.
    ''' </summary>
    Private Sub numeinzelsteuerx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numeinzelsteuerx.ValueChanged
        Me.Label142.Location = New Point(Convert.ToInt32(numeinzelsteuerx.Value * 2), Convert.ToInt32(Convert.ToDecimal(210)))
    End Sub

    ''' <summary>
    ''' The price label gets 6 extra pixels to the right of the doubled value, so 50 places it at x
    ''' 106, unlike the other labels in the row.
    ''' </summary>
    Private Sub numpreisx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numpreisx.ValueChanged
        Me.Label146.Location = New Point(Convert.ToInt32(numpreisx.Value * 2 + 6), Convert.ToInt32(Convert.ToDecimal(210)))
    End Sub

    Private Sub posgroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles posgroesse.ValueChanged
        Me.Label138.Font = New System.Drawing.Font("Arial", Convert.ToSingle(posgroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub artikeldatengroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles artikeldatengroesse.ValueChanged
        Me.Label115.Font = New System.Drawing.Font("Arial", Convert.ToSingle(artikeldatengroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub mengegroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mengegroesse.ValueChanged
        Me.Label139.Font = New System.Drawing.Font("Arial", Convert.ToSingle(mengegroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub einzelsteuergroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles einzelsteuergroesse.ValueChanged
        Me.Label142.Font = New System.Drawing.Font("Arial", Convert.ToSingle(einzelsteuergroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub preisgroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preisgroesse.ValueChanged
        Me.Label146.Font = New System.Drawing.Font("Arial", Convert.ToSingle(preisgroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub cbrabatt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbrabatt.CheckedChanged
        If cbrabatt.Checked = True Then
            Label148.Visible = True
        Else
            Label148.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Label148 moves along the y 210 row at twice numrabattx.
    ''' </summary>
    Private Sub numrabattx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numrabattx.ValueChanged
        Me.Label148.Location = New Point(Convert.ToInt32(numrabattx.Value * 2), Convert.ToInt32(Convert.ToDecimal(210)))

    End Sub

    Private Sub rabattgroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rabattgroesse.ValueChanged
        Me.Label148.Font = New System.Drawing.Font("Arial", Convert.ToSingle(rabattgroesse.Value / 2), FontStyle.Regular)

    End Sub

    Private Sub cbgesamtpreisprozeile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbgesamtpreisprozeile.CheckedChanged
        If cbgesamtpreisprozeile.Checked = True Then
            Label150.Visible = True
        Else
            Label150.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Label150 moves along the y 210 row, e.g. 120 gives x 240.
    ''' </summary>
    Private Sub numgesamtpreisprozeilex_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numgesamtpreisprozeilex.ValueChanged
        Label150.Location = New Point(Convert.ToInt32(numgesamtpreisprozeilex.Value * 2), Convert.ToInt32(Convert.ToDecimal(210)))

    End Sub
    Private Sub gesamtpreisprozeilegroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gesamtpreisprozeilegroesse.ValueChanged
        Me.Label150.Font = New System.Drawing.Font("Arial", Convert.ToSingle(gesamtpreisprozeilegroesse.Value / 2), FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' Caps Label115 at the value in pixels, not doubled like positions, and at 30 pixels high,
    ''' e.g. 300 allows up to 300 by 30. A zero width in MaximumSize means no limit, so 0 removes
    ''' the width cap.
    ''' </summary>
    Private Sub numrgdatenrand_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numrgdatenrand.ValueChanged
        Me.Label115.MaximumSize = New Size(Convert.ToInt32(numrgdatenrand.Value), 30)
    End Sub

    Private Sub cbArtikeldatenbeschreibung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbArtikeldatenbeschreibung.CheckedChanged
        If cbArtikeldatenbeschreibung.Checked = True Then
            Label152.Visible = True
        Else
            Label152.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Moves Label1 on the zeilenabstand form vertically while keeping its x; y is the value times
    ''' four plus 20, so 10 gives 60. Any exception from the update is caught and discarded, leaving
    ''' the label where it was.
    ''' </summary>
    Private Sub numzeilenabstandx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numzeilenabstandx.ValueChanged
        Try
            zeilenabstand.Label1.Location = New Point(zeilenabstand.Label1.Location.X, Convert.ToInt32(numzeilenabstandx.Value * 2 * 2) + 20)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the zeilenabstand form whose Label1 is moved by numzeilenabstandx.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        zeilenabstand.Show()
    End Sub

    Private Sub artikelbeschreibunggroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles artikelbeschreibunggroesse.ValueChanged
        Me.Label152.Font = New System.Drawing.Font("Arial", Convert.ToSingle(artikelbeschreibunggroesse.Value / 2), FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label152 copies Label115's width cap as it stands when this handler runs, so a later change
    ''' to numrgdatenrand does not reach Label152 until this value changes again. Height is the
    ''' value times 1.5, rounded by CInt with halves to even: 20 gives 30, and 15 gives 22.5, which
    ''' becomes 22.
    ''' </summary>
    Private Sub numartikelbeschreibungrandy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numartikelbeschreibungrandy.ValueChanged
        Me.Label152.MaximumSize = New Size(Label115.MaximumSize.Width, CInt(Convert.ToInt32(numartikelbeschreibungrandy.Value) * 1.5))
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
    End Sub
    ''' <summary>
    ''' Serves cbunterelinie, despite its method name.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbunterelinie.CheckedChanged
        If cbunterelinie.Checked = True Then
            Label159.Visible = True
        Else
            Label159.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' The four picture boxes are shown and hidden as one set, driven by cbkompletterrahmen.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cbkompletterrahmen.CheckedChanged

        If cbkompletterrahmen.Checked = True Then
            PictureBox2.Visible = True
            PictureBox3.Visible = True
            PictureBox4.Visible = True
            PictureBox5.Visible = True
        Else
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            PictureBox5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Label159 keeps a fixed x of 40 while y is the doubled value less 12, so 300 gives 588;
    ''' values below 6 give a negative y and put it above the top edge of its container.
    ''' </summary>
    Private Sub numuntereliniex_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numuntereliniex.ValueChanged
        Me.Label159.Location = New Point(Convert.ToInt32(Convert.ToDecimal(40)), Convert.ToInt32(Me.numuntereliniex.Value * 2 - 6 - 6))
    End Sub

    ''' <summary>
    ''' tbeinheittext and Label163 are enabled only while the Label161 preview is visible, so the
    ''' text box cannot be edited while the field is switched off.
    ''' </summary>
    Private Sub cbeinheit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbeinheit.CheckedChanged
        If cbeinheit.Checked = True Then
            Label161.Visible = True
            tbeinheittext.Enabled = True
            Label163.Enabled = True

        Else
            Label161.Visible = False
            tbeinheittext.Enabled = False
            Label163.Enabled = False
        End If
    End Sub

    Private Sub numeinheitgroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numeinheitgroesse.ValueChanged
        Label161.Font = New Font("Arial", Convert.ToSingle(numeinheitgroesse.Value / 2), FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Label161 joins the y 210 row at twice numeinheitx.
    ''' </summary>
    Private Sub numeinheitx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numeinheitx.ValueChanged
        Me.Label161.Location = New Point(Convert.ToInt32(numeinheitx.Value * 2), Convert.ToInt32(Convert.ToDecimal(210)))
    End Sub

    Private Sub cbformularauswahl_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles cbformularauswahl.Disposed

    End Sub

    Private Sub cbformularauswahl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbformularauswahl.SelectedIndexChanged

    End Sub
End Class
