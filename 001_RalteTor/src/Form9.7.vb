' Keeps a set of preview labels in step with numeric inputs: each ValueChanged handler rebuilds
' either a label's position or its Arial font from the current control values. Position handlers
' read both the x and y controls, so a change to either one moves the label using the pair's
' present values. Coordinates are doubled and font sizes halved when they are applied.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub Numabsustidgroesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabsustidgroesse.ValueChanged
        ' The size is half the control value, so 24 gives a 12-point font. A new Font is built on
        ' each change, and the value must stay above zero because Font rejects a size that is not
        ' positive.
        Me.Label107.Font = New System.Drawing.Font("Arial", CSng(Numabsustidgroesse.Value / 2), System.Drawing.FontStyle.Regular)
    End Sub
    Private Sub Numabstext1x_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext1x.ValueChanged
        ' Both coordinates are recomputed from the two controls: x 10 and y 25 place the label at
        ' (20, 50). CInt rounds Decimal halves to even, so an x of 10.25 gives 20.
        Me.Label108.Location = New System.Drawing.Point(CInt(Numabstext1x.Value * 2), CInt(Numabstext1y.Value * 2))
    End Sub

    Private Sub Numabstext1y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext1y.ValueChanged
        ' Uses the same formula as the x handler, so the order in which x and y change does not
        ' matter.
        Me.Label108.Location = New System.Drawing.Point(CInt(Numabstext1x.Value * 2), CInt(Numabstext1y.Value * 2))
    End Sub

    Private Sub Numabstext1groesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext1groesse.ValueChanged
        ' Uses the same halving as the other size handlers: 30 gives 15 points.
        Me.Label108.Font = New System.Drawing.Font("Arial", CSng(Numabstext1groesse.Value / 2), System.Drawing.FontStyle.Regular)
    End Sub
    Private Sub Numabstext2x_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext2x.ValueChanged
        ' The second text follows the same doubling rule and moves Label109.
        Me.Label109.Location = New System.Drawing.Point(CInt(Numabstext2x.Value * 2), CInt(Numabstext2y.Value * 2))
    End Sub

    Private Sub Numabstext2y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext2y.ValueChanged
        Me.Label109.Location = New System.Drawing.Point(CInt(Numabstext2x.Value * 2), CInt(Numabstext2y.Value * 2))
    End Sub

    Private Sub Numabstext2groesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext2groesse.ValueChanged
        Me.Label109.Font = New System.Drawing.Font("Arial", CSng(Numabstext2groesse.Value / 2), System.Drawing.FontStyle.Regular)
    End Sub
    Private Sub Numabstext3x_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext3x.ValueChanged
        ' Label110 takes the same doubled coordinates.
        Me.Label110.Location = New System.Drawing.Point(CInt(Numabstext3x.Value * 2), CInt(Numabstext3y.Value * 2))
    End Sub

    Private Sub Numabstext3y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext3y.ValueChanged
        Me.Label110.Location = New System.Drawing.Point(CInt(Numabstext3x.Value * 2), CInt(Numabstext3y.Value * 2))
    End Sub

    Private Sub Numabstext3groesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext3groesse.ValueChanged
        Me.Label110.Font = New System.Drawing.Font("Arial", CSng(Numabstext3groesse.Value / 2), System.Drawing.FontStyle.Regular)
    End Sub
    Private Sub Numabstext4x_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext4x.ValueChanged
        ' Label111 takes the same doubled coordinates, and its y handler below repeats the
        ' formula.
        Me.Label111.Location = New System.Drawing.Point(CInt(Numabstext4x.Value * 2), CInt(Numabstext4y.Value * 2))
    End Sub

    Private Sub Numabstext4y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext4y.ValueChanged
        Me.Label111.Location = New System.Drawing.Point(CInt(Numabstext4x.Value * 2), CInt(Numabstext4y.Value * 2))
    End Sub

    Private Sub Numabstext4groesse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numabstext4groesse.ValueChanged
        ' The last size handler applies the same halving rule to Label111.
        Me.Label111.Font = New System.Drawing.Font("Arial", CSng(Numabstext4groesse.Value / 2), System.Drawing.FontStyle.Regular)
    End Sub
End Class
