' Runs the on-screen numeric keypad of this control. Each digit key and the comma key write one
' character into the text box named by the shared field tastatur: "geld" means tbgeld, "anzahl"
' means tbanzahl, "kundengeld" means tbkundengeld and "ean" means tbartnr. The character replaces
' any selected text, and the caret ends just after it. Button3 deletes the character before the
' caret in that same box, and Button4 closes the keypad. The panel pntastatur hides when a keypad
' button loses focus and, when the shared flag touch is True, reappears on that button's
' MouseDown, so it stays open while keys are pressed in turn.
Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl


   ''' <summary>
   ''' Replaces the target box's selection with "4". The box is cut down to the text before the
   ''' selection, the length of the text after the selection is worked out from a saved copy, and
   ''' the box is rebuilt as prefix, digit and tail. Example: text "1234" with SelectionStart 1 and
   ''' SelectionLength 2 gives prefix "1" and tail length 4 − 1 − 2 = 1. The tail is "4", the result
   ''' is "144" and the caret lands at 2.
   ''' </summary>
   Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer

      ' A tastatur value other than the four tested strings matches no branch, so the click
      ' changes nothing.
      If tastatur = "geld" Then
         ' The original text and selection are saved first, because the box is overwritten in the
         ' next steps and the tail must come from this copy.
         text = tbgeld.Text
         cursorlänge = tbgeld.SelectionLength
         cursorpos = tbgeld.SelectionStart
         ' After this assignment the box holds only the prefix, so its length equals cursorpos;
         ' the next line relies on that.
         tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
         ' Tail length is the original length minus the prefix length minus the selected length.
         ' It has to be computed here, between the two Text assignments, because it reads the
         ' shortened Text. With the caret at the end of "12" and nothing selected, it is 2 − 2 − 0
         ' = 0, so the tail is empty.
         cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
         tbgeld.Text = tbgeld.Text & "4" & text.Substring(cursorpos + cursorlänge, cursorpos2)


         ' Places the caret right after the inserted digit with nothing selected, so the next key
         ' continues from there; the + 1 counts the one inserted character.
         tbgeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "anzahl" Then
         text = tbanzahl.Text
         cursorlänge = tbanzahl.SelectionLength
         cursorpos = tbanzahl.SelectionStart
         tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
         cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
         ' For an empty box the prefix is "" and the tail length is 0, so the result is "4" and
         ' the caret moves to 1.
         tbanzahl.Text = tbanzahl.Text & "4" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbanzahl.Select(cursorpos + 1, 0)
      ElseIf tastatur = "kundengeld" Then
         text = tbkundengeld.Text
         cursorlänge = tbkundengeld.SelectionLength
         cursorpos = tbkundengeld.SelectionStart
         tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
         cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
         ' When the whole text "50" is selected, the prefix is "" and the tail length is 2 − 0 − 2
         ' = 0, so the digit replaces everything and the box becomes "4".
         tbkundengeld.Text = tbkundengeld.Text & "4" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbkundengeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "ean" Then
         text = tbartnr.Text
         cursorlänge = tbartnr.SelectionLength
         cursorpos = tbartnr.SelectionStart
         tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart)
         cursorpos2 = text.Length - tbartnr.Text.Length - cursorlänge
         tbartnr.Text = tbartnr.Text & "4" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbartnr.Select(cursorpos + 1, 0)
      End If
   End Sub

   ''' <summary>
   ''' Hides the keypad whenever this button loses focus. WinForms moves focus to a clicked control
   ''' before raising its MouseDown event. So when the user goes from one keypad button to another,
   ''' the old button's LostFocus hides the panel first and the new button's MouseDown can show it
   ''' again.
   ''' </summary>
   Private Sub btn4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.LostFocus
      pntastatur.Visible = False
   End Sub

   ''' <summary>
   ''' Reopens the keypad only in touch mode; with touch False, the panel stays hidden once focus
   ''' has left a keypad button.
   ''' </summary>
   Private Sub btn4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn4.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Inserts "5" with the same prefix, digit and tail rebuild as btn4_Click; only the character
   ''' differs.
   ''' </summary>
   Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer

      If tastatur = "geld" Then
         text = tbgeld.Text
         cursorlänge = tbgeld.SelectionLength
         cursorpos = tbgeld.SelectionStart
         tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
         cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
         ' With text "10" and the caret at 0 with no selection, the prefix is "" and the tail
         ' length is 2 − 0 − 0 = 2. The result is "510" and the caret lands at 1.
         tbgeld.Text = tbgeld.Text & "5" & text.Substring(cursorpos + cursorlänge, cursorpos2)


         tbgeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "anzahl" Then
         text = tbanzahl.Text
         cursorlänge = tbanzahl.SelectionLength
         cursorpos = tbanzahl.SelectionStart
         tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
         cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
         tbanzahl.Text = tbanzahl.Text & "5" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbanzahl.Select(cursorpos + 1, 0)
      ElseIf tastatur = "kundengeld" Then
         text = tbkundengeld.Text
         cursorlänge = tbkundengeld.SelectionLength
         cursorpos = tbkundengeld.SelectionStart
         tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
         cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
         tbkundengeld.Text = tbkundengeld.Text & "5" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbkundengeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "ean" Then
         text = tbartnr.Text
         cursorlänge = tbartnr.SelectionLength
         cursorpos = tbartnr.SelectionStart
         tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart)
         cursorpos2 = text.Length - tbartnr.Text.Length - cursorlänge
         tbartnr.Text = tbartnr.Text & "5" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbartnr.Select(cursorpos + 1, 0)
      End If
   End Sub

   ''' <summary>
   ''' Same hiding rule as the other keypad buttons, so focus leaving this key closes the panel
   ''' unless another key's MouseDown reopens it.
   ''' </summary>
   Private Sub btn5_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.LostFocus
      pntastatur.Visible = False
   End Sub

   Private Sub btn5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn5.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Inserts "6" at the caret or over the selection of the box chosen by tastatur.
   ''' </summary>
   Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer

      If tastatur = "geld" Then
         text = tbgeld.Text
         cursorlänge = tbgeld.SelectionLength
         cursorpos = tbgeld.SelectionStart
         tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
         cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
         ' With the caret at the end of "12,3" and nothing selected, the prefix is the whole text
         ' and the tail length is 0. Substring then reads zero characters at index 4, so the
         ' result is "12,36" with the caret at 5.
         tbgeld.Text = tbgeld.Text & "6" & text.Substring(cursorpos + cursorlänge, cursorpos2)


         tbgeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "anzahl" Then
         text = tbanzahl.Text
         cursorlänge = tbanzahl.SelectionLength
         cursorpos = tbanzahl.SelectionStart
         tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
         cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
         tbanzahl.Text = tbanzahl.Text & "6" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbanzahl.Select(cursorpos + 1, 0)
      ElseIf tastatur = "kundengeld" Then
         text = tbkundengeld.Text
         cursorlänge = tbkundengeld.SelectionLength
         cursorpos = tbkundengeld.SelectionStart
         tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
         cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
         tbkundengeld.Text = tbkundengeld.Text & "6" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbkundengeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "ean" Then
         text = tbartnr.Text
         cursorlänge = tbartnr.SelectionLength
         cursorpos = tbartnr.SelectionStart
         tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart)
         cursorpos2 = text.Length - tbartnr.Text.Length - cursorlänge
         tbartnr.Text = tbartnr.Text & "6" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbartnr.Select(cursorpos + 1, 0)
      End If
   End Sub

   Private Sub btn6_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.LostFocus
      pntastatur.Visible = False
   End Sub

   Private Sub btn6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn6.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Inserts "7". Like the other digit keys, it assigns Text twice, so a TextChanged handler on
   ''' the target box can see the shortened prefix before the final value arrives.
   ''' </summary>
   Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer

      If tastatur = "geld" Then
         text = tbgeld.Text
         cursorlänge = tbgeld.SelectionLength
         cursorpos = tbgeld.SelectionStart
         tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
         cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
         ' Only the tail beyond the selection is carried over from the saved text; the selected
         ' characters themselves are dropped.
         tbgeld.Text = tbgeld.Text & "7" & text.Substring(cursorpos + cursorlänge, cursorpos2)


         tbgeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "anzahl" Then
         text = tbanzahl.Text
         cursorlänge = tbanzahl.SelectionLength
         cursorpos = tbanzahl.SelectionStart
         tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
         cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
         tbanzahl.Text = tbanzahl.Text & "7" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbanzahl.Select(cursorpos + 1, 0)
      ElseIf tastatur = "kundengeld" Then
         text = tbkundengeld.Text
         cursorlänge = tbkundengeld.SelectionLength
         cursorpos = tbkundengeld.SelectionStart
         tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
         cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
         tbkundengeld.Text = tbkundengeld.Text & "7" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbkundengeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "ean" Then
         text = tbartnr.Text
         cursorlänge = tbartnr.SelectionLength
         cursorpos = tbartnr.SelectionStart
         tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart)
         cursorpos2 = text.Length - tbartnr.Text.Length - cursorlänge
         tbartnr.Text = tbartnr.Text & "7" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbartnr.Select(cursorpos + 1, 0)
      End If
   End Sub

   ''' <summary>
   ''' Closes the keypad when focus leaves this key, matching every other keypad button.
   ''' </summary>
   Private Sub btn7_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.LostFocus
      pntastatur.Visible = False
   End Sub

   ''' <summary>
   ''' Only shows the panel and never hides it, so pressing this key in touch mode keeps the keypad
   ''' visible after the previous key's LostFocus.
   ''' </summary>
   Private Sub btn7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn7.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Inserts "8" by the same rebuild used for every digit key.
   ''' </summary>
   Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer

      If tastatur = "geld" Then
         text = tbgeld.Text
         cursorlänge = tbgeld.SelectionLength
         cursorpos = tbgeld.SelectionStart
         tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
         cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
         tbgeld.Text = tbgeld.Text & "8" & text.Substring(cursorpos + cursorlänge, cursorpos2)


         tbgeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "anzahl" Then
         text = tbanzahl.Text
         cursorlänge = tbanzahl.SelectionLength
         cursorpos = tbanzahl.SelectionStart
         tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
         cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
         tbanzahl.Text = tbanzahl.Text & "8" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbanzahl.Select(cursorpos + 1, 0)
      ElseIf tastatur = "kundengeld" Then
         text = tbkundengeld.Text
         cursorlänge = tbkundengeld.SelectionLength
         cursorpos = tbkundengeld.SelectionStart
         tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
         cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
         tbkundengeld.Text = tbkundengeld.Text & "8" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbkundengeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "ean" Then
         text = tbartnr.Text
         cursorlänge = tbartnr.SelectionLength
         cursorpos = tbartnr.SelectionStart
         tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart)
         cursorpos2 = text.Length - tbartnr.Text.Length - cursorlänge
         ' With EAN text "4006" and the caret at 2 with no selection, the prefix is "40" and the
         ' tail length is 4 − 2 − 0 = 2, so the tail is "06". The result is "40806" with the caret
         ' at 3.
         tbartnr.Text = tbartnr.Text & "8" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbartnr.Select(cursorpos + 1, 0)
      End If
   End Sub

   Private Sub btn8_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.LostFocus
      pntastatur.Visible = False
   End Sub

   Private Sub btn8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn8.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Inserts "9" at the caret of the box selected by tastatur, replacing any selection.
   ''' </summary>
   Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer

      If tastatur = "geld" Then
         text = tbgeld.Text
         cursorlänge = tbgeld.SelectionLength
         cursorpos = tbgeld.SelectionStart
         tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
         cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
         ' With text "125" and its last two characters selected (start 1, length 2), the prefix is
         ' "1" and the tail length is 3 − 1 − 2 = 0. The box becomes "19" and the caret lands at
         ' 2.
         tbgeld.Text = tbgeld.Text & "9" & text.Substring(cursorpos + cursorlänge, cursorpos2)


         tbgeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "anzahl" Then
         text = tbanzahl.Text
         cursorlänge = tbanzahl.SelectionLength
         cursorpos = tbanzahl.SelectionStart
         tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
         cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
         tbanzahl.Text = tbanzahl.Text & "9" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbanzahl.Select(cursorpos + 1, 0)
      ElseIf tastatur = "kundengeld" Then
         text = tbkundengeld.Text
         cursorlänge = tbkundengeld.SelectionLength
         cursorpos = tbkundengeld.SelectionStart
         tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
         cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
         tbkundengeld.Text = tbkundengeld.Text & "9" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbkundengeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "ean" Then
         text = tbartnr.Text
         cursorlänge = tbartnr.SelectionLength
         cursorpos = tbartnr.SelectionStart
         tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart)
         cursorpos2 = text.Length - tbartnr.Text.Length - cursorlänge
         tbartnr.Text = tbartnr.Text & "9" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbartnr.Select(cursorpos + 1, 0)
      End If
   End Sub

   Private Sub btn9_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.LostFocus
      pntastatur.Visible = False
   End Sub

   Private Sub btn9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn9.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Inserts a comma the same way the digit keys insert digits, but only when the target box holds
   ''' no comma yet. This keeps the keypad from adding a second decimal separator. There is no "ean"
   ''' branch, so this key does nothing while tbartnr is the target.
   ''' </summary>
   Private Sub btnkomma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkomma.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer


      If tastatur = "geld" Then
         ' IndexOf and LastIndexOf are equal and negative only when the text has no comma. For
         ' "12,5" both return 2, so the second test fails and the key is ignored, even if the
         ' existing comma lies inside the current selection. For "12" with the caret at 2, the box
         ' becomes "12," and the caret moves to 3.
         If tbgeld.Text.IndexOf(",") = tbgeld.Text.LastIndexOf(",") And tbgeld.Text.LastIndexOf(",") < 0 Then

            text = tbgeld.Text
            cursorlänge = tbgeld.SelectionLength
            cursorpos = tbgeld.SelectionStart
            tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
            cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
            tbgeld.Text = tbgeld.Text & "," & text.Substring(cursorpos + cursorlänge, cursorpos2)


            tbgeld.Select(cursorpos + 1, 0)
         End If
      ElseIf tastatur = "anzahl" Then
         ' The same single-comma rule applies to the quantity box, so a fractional amount can hold
         ' one separator at most from this key.
         If tbanzahl.Text.IndexOf(",") = tbanzahl.Text.LastIndexOf(",") And tbanzahl.Text.LastIndexOf(",") < 0 Then
            text = tbanzahl.Text
            cursorlänge = tbanzahl.SelectionLength
            cursorpos = tbanzahl.SelectionStart
            tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
            cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
            tbanzahl.Text = tbanzahl.Text & "," & text.Substring(cursorpos + cursorlänge, cursorpos2)
            tbanzahl.Select(cursorpos + 1, 0)
         End If
      ElseIf tastatur = "kundengeld" Then
         If tbkundengeld.Text.IndexOf(",") = tbkundengeld.Text.LastIndexOf(",") And tbkundengeld.Text.LastIndexOf(",") < 0 Then
            text = tbkundengeld.Text
            cursorlänge = tbkundengeld.SelectionLength
            cursorpos = tbkundengeld.SelectionStart
            tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
            cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
            tbkundengeld.Text = tbkundengeld.Text & "," & text.Substring(cursorpos + cursorlänge, cursorpos2)
            tbkundengeld.Select(cursorpos + 1, 0)
         End If
      End If
   End Sub

   Private Sub btnkomma_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkomma.LostFocus
      pntastatur.Visible = False
   End Sub

   Private Sub btnkomma_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnkomma.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Inserts "0" with no check on position, so a zero can become a leading digit: "0" typed before
   ''' "5" gives "05".
   ''' </summary>
   Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer

      If tastatur = "geld" Then
         text = tbgeld.Text
         cursorlänge = tbgeld.SelectionLength
         cursorpos = tbgeld.SelectionStart
         tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
         cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
         tbgeld.Text = tbgeld.Text & "0" & text.Substring(cursorpos + cursorlänge, cursorpos2)


         tbgeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "anzahl" Then
         text = tbanzahl.Text
         cursorlänge = tbanzahl.SelectionLength
         cursorpos = tbanzahl.SelectionStart
         tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
         cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
         tbanzahl.Text = tbanzahl.Text & "0" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbanzahl.Select(cursorpos + 1, 0)
      ElseIf tastatur = "kundengeld" Then
         text = tbkundengeld.Text
         cursorlänge = tbkundengeld.SelectionLength
         cursorpos = tbkundengeld.SelectionStart
         tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
         cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
         tbkundengeld.Text = tbkundengeld.Text & "0" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbkundengeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "ean" Then
         text = tbartnr.Text
         cursorlänge = tbartnr.SelectionLength
         cursorpos = tbartnr.SelectionStart
         tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart)
         cursorpos2 = text.Length - tbartnr.Text.Length - cursorlänge
         tbartnr.Text = tbartnr.Text & "0" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbartnr.Select(cursorpos + 1, 0)
      End If
   End Sub

   Private Sub btn0_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.LostFocus
      pntastatur.Visible = False
   End Sub

   Private Sub btn0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn0.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   Private Sub btnpunkt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

   End Sub

   Private Sub btnpunkt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
      pntastatur.Visible = False
   End Sub

   Private Sub btnpunkt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Backspace: removes the single character to the left of the caret in the target box and moves
   ''' the caret back by one. The selection length is not used, so with a selection only the
   ''' character before SelectionStart is removed. Example: "123" with the caret at 2 becomes "13"
   ''' with the caret at 1.
   ''' </summary>
   Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
      Dim cursorpos As Integer = 0

      If tastatur = "geld" Then
         Try

            ' The caret position is read before Text is replaced, because the Text assignment does
            ' not keep the caret where it was; the saved value restores it afterwards.
            cursorpos = tbgeld.SelectionStart
            ' With the caret at 0 the start index is −1, so Remove throws
            ' ArgumentOutOfRangeException. The empty Catch swallows it, so backspace at the start
            ' of the box or in an empty box leaves the text unchanged.
            tbgeld.Text = tbgeld.Text.Remove(tbgeld.SelectionStart - 1, 1)
            tbgeld.Select(cursorpos - 1, 0)

         Catch ex As Exception

         End Try
      ElseIf tastatur = "anzahl" Then
         Try
            ' Same backspace steps for tbanzahl; the exception from Remove is raised before the
            ' assignment, so a failed delete never alters the box.
            cursorpos = tbanzahl.SelectionStart
            tbanzahl.Text = tbanzahl.Text.Remove(tbanzahl.SelectionStart - 1, 1)
            tbanzahl.Select(cursorpos - 1, 0)
         Catch ex As Exception

         End Try
      ElseIf tastatur = "kundengeld" Then
         Try
            cursorpos = tbkundengeld.SelectionStart
            tbkundengeld.Text = tbkundengeld.Text.Remove(tbkundengeld.SelectionStart - 1, 1)
            tbkundengeld.Select(cursorpos - 1, 0)
         Catch ex As Exception

         End Try
      ElseIf tastatur = "ean" Then
         Try
            ' Article numbers in tbartnr can be corrected with this key as well, under the same
            ' rule for the caret at 0.
            cursorpos = tbartnr.SelectionStart
            tbartnr.Text = tbartnr.Text.Remove(tbartnr.SelectionStart - 1, 1)
            tbartnr.Select(cursorpos - 1, 0)
         Catch ex As Exception

         End Try
      End If
   End Sub

   ''' <summary>
   ''' Hides the keypad when the backspace key loses focus, like the digit keys.
   ''' </summary>
   Private Sub Button3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.LostFocus
      pntastatur.Visible = False
   End Sub

   ''' <summary>
   ''' Reopens the keypad on press in touch mode, so repeated backspaces keep the panel visible.
   ''' </summary>
   Private Sub Button3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseDown
      If touch = True Then
         pntastatur.Visible = True
      End If
   End Sub



   ''' <summary>
   ''' Closes the keypad panel directly, whatever the touch setting is.
   ''' </summary>
   Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
      pntastatur.Visible = False
   End Sub


   Private Sub tbanzahl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbanzahl.TextChanged

   End Sub

   ''' <summary>
   ''' Inserts "1" with the selection-replacing rebuild. Example: "99" with its first "9" selected
   ''' (start 0, length 1) gives prefix "", tail length 2 − 0 − 1 = 1 and tail "9". The box becomes
   ''' "19" and the caret lands at 1.
   ''' </summary>
   Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
      Dim text As String = ""
      Dim cursorlänge As Integer = 0
      Dim cursorpos As Integer = 0
      Dim cursorpos2 As Integer

      If tastatur = "geld" Then
         text = tbgeld.Text
         cursorlänge = tbgeld.SelectionLength
         cursorpos = tbgeld.SelectionStart
         tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart)
         cursorpos2 = text.Length - tbgeld.Text.Length - cursorlänge
         tbgeld.Text = tbgeld.Text & "1" & text.Substring(cursorpos + cursorlänge, cursorpos2)


         tbgeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "anzahl" Then
         text = tbanzahl.Text
         cursorlänge = tbanzahl.SelectionLength
         cursorpos = tbanzahl.SelectionStart
         tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart)
         cursorpos2 = text.Length - tbanzahl.Text.Length - cursorlänge
         tbanzahl.Text = tbanzahl.Text & "1" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbanzahl.Select(cursorpos + 1, 0)
      ElseIf tastatur = "kundengeld" Then
         text = tbkundengeld.Text
         cursorlänge = tbkundengeld.SelectionLength
         cursorpos = tbkundengeld.SelectionStart
         tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart)
         cursorpos2 = text.Length - tbkundengeld.Text.Length - cursorlänge
         tbkundengeld.Text = tbkundengeld.Text & "1" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         tbkundengeld.Select(cursorpos + 1, 0)
      ElseIf tastatur = "ean" Then
         text = tbartnr.Text
         cursorlänge = tbartnr.SelectionLength
         cursorpos = tbartnr.SelectionStart
         tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart)
         cursorpos2 = text.Length - tbartnr.Text.Length - cursorlänge
         tbartnr.Text = tbartnr.Text & "1" & text.Substring(cursorpos + cursorlänge, cursorpos2)
         ' The caret is set after the last Text assignment, since each assignment moves it;
         ' setting it earlier would be lost.
         tbartnr.Select(cursorpos + 1, 0)
      End If
   End Sub

End Class
