''' <summary>
''' Tallies a cash count: twelve count boxes, each multiplied by a face value from 0.01 to 100, feed
''' paired line-total boxes, a piece count and a dollar grand total. Leaving a count box runs its
''' LostFocus handler, which writes count times face value into the paired total box, or sets both
''' boxes to "0", and then calls UpdateCount to rebuild the piece count. Writing a total box raises
''' its TextChanged handler, which calls UpdateTotal to re-add every line through LineAmount. The
''' class keeps no fields of its own; all state lives in the text boxes. Both sums are recomputed
''' from all twelve boxes each time, so the order in which boxes are filled does not matter.
''' </summary>
Public Class frmMain
    Private Sub txtPennies_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPennies.LostFocus
        ' IsNumeric accepts any text VB can convert, so a negative count such as -3 also takes
        ' this branch and gives a negative line total.
        If IsNumeric(txtPennies.Text) Then
            ' The text is converted to a number before multiplying, so seven pennies show 0.07.
            ' Only text that reads as a number comes here.
            txtPenniesTotal.Text = txtPennies.Text * 0.01
            txtCoinCount.Text = txtCoinCount.Text + txtPennies.Text
        Else
            ' An emptied box, or one whose text is not a number, is set back to "0" so its line and
            ' both totals read as zero. Setting Text from code does not raise LostFocus again.
            txtPenniesTotal.Text = "0"
            txtPennies.Text = "0"
        End If
        ' This runs on both branches and after the reset, so a box set back to "0" counts as no
        ' pieces; for example, 3 pennies and 2 quarters make the count 5.
        UpdateCount()
    End Sub
    Private Sub txtNickels_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNickels.LostFocus
        If IsNumeric(txtNickels.Text) Then
            ' Writing the line total raises txtNickelsTotal's TextChanged, and that handler
            ' refreshes the grand total, so no direct UpdateTotal call is needed here.
            txtNickelsTotal.Text = txtNickels.Text * 0.05
            txtCoinCount.Text = txtCoinCount.Text + txtNickels.Text
        Else
            txtNickelsTotal.Text = "0"
            txtNickels.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtDimes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDimes.LostFocus
        If IsNumeric(txtDimes.Text) Then
            txtDimesTotal.Text = txtDimes.Text * 0.1
            txtCoinCount.Text = txtCoinCount.Text + txtDimes.Text
        Else
            txtDimesTotal.Text = "0"
            txtDimes.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtQuarters_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuarters.LostFocus
        If IsNumeric(txtQuarters.Text) Then
            ' For example, 4 quarters give 4 * 0.25 = 1, shown as "1".
            txtQuartersTotal.Text = txtQuarters.Text * 0.25
            txtCoinCount.Text = txtCoinCount.Text + txtQuarters.Text
        Else
            txtQuartersTotal.Text = "0"
            txtQuarters.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtHalf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHalf.LostFocus
        If IsNumeric(txtHalf.Text) Then
            ' For example, 3 half dollars give 1.5; the Double is turned back into text in the
            ' current culture before LineAmount reads it.
            txtHalfDollarTotal.Text = txtHalf.Text * 0.5
            txtCoinCount.Text = txtCoinCount.Text + txtHalf.Text
        Else
            txtHalfDollarTotal.Text = "0"
            txtHalf.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtDollars_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDollars.LostFocus
        If IsNumeric(txtDollars.Text) Then
            ' Multiplying by 1 still converts the text to a Double, so an entry of "07" shows as 7
            ' in the line total.
            txtDollarTotal.Text = txtDollars.Text * 1
            txtCoinCount.Text = txtCoinCount.Text + txtDollars.Text
        Else
            txtDollarTotal.Text = "0"
            txtDollars.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtTwo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTwo.LostFocus
        If IsNumeric(txtTwo.Text) Then
            ' The note lines multiply by whole face values, so 3 twos give 6 and the total box
            ' holds a whole number.
            txtTwoTotal.Text = txtTwo.Text * 2
            txtCoinCount.Text = txtCoinCount.Text + txtTwo.Text
        Else
            txtTwoTotal.Text = "0"
            txtTwo.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtFive_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFive.LostFocus
        If IsNumeric(txtFive.Text) Then
            txtFiveTotal.Text = txtFive.Text * 5
            txtCoinCount.Text = txtCoinCount.Text + txtFive.Text
        Else
            ' In the note handlers the count box is reset before its total; the order does not
            ' matter, because UpdateTotal reads only total boxes and UpdateCount reads only count
            ' boxes.
            txtFive.Text = "0"
            txtFiveTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtTen_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTen.LostFocus
        If IsNumeric(txtTen.Text) Then
            txtTenTotal.Text = txtTen.Text * 10
            txtCoinCount.Text = txtCoinCount.Text + txtTen.Text
        Else
            txtTen.Text = "0"
            txtTenTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtTwenty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTwenty.LostFocus
        If IsNumeric(txtTwenty.Text) Then
            txtTwentyTotal.Text = txtTwenty.Text * 20
            txtCoinCount.Text = txtCoinCount.Text + txtTwenty.Text
        Else
            txtTwenty.Text = "0"
            txtTwentyTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtFifty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFifty.LostFocus
        If IsNumeric(txtFifty.Text) Then
            txtFiftyTotal.Text = txtFifty.Text * 50
            txtCoinCount.Text = txtCoinCount.Text + txtFifty.Text
        Else
            txtFifty.Text = "0"
            txtFiftyTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txthundred_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txthundred.LostFocus
        If IsNumeric(txthundred.Text) Then
            txtHundredTotal.Text = txthundred.Text * 100
            txtCoinCount.Text = txtCoinCount.Text + txthundred.Text
        Else
            txthundred.Text = "0"
            txtHundredTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtPenniesTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPenniesTotal.TextChanged
        ' Every total box routes here. In UpdateTotal, + binds tighter than &, so the twelve
        ' amounts are added before the "$" is attached; one half dollar and one dollar give
        ' "$1.5".
        UpdateTotal()
    End Sub
    Private Sub txtNickelsTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNickelsTotal.TextChanged
        ' TextChanged fires only when the text actually changes, so writing the same total again
        ' does not recompute, and the grand total is still correct in that case.
        UpdateTotal()
    End Sub
    Private Sub txtDimesTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDimesTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtQuartersTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuartersTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtHalfDollarTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHalfDollarTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtDollarTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDollarTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtTwoTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTwoTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtFiveTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFiveTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtTenTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTenTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtTwentyTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTwentyTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtFiftyTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFiftyTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtHundredTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHundredTotal.TextChanged
        UpdateTotal()
    End Sub
    ''' <summary>
    ''' This reads all twelve line totals, so every line total must be empty or a number that
    ''' LineAmount can read.
    ''' </summary>
    Sub UpdateTotal()
        'Change number of the total cash in hand
        txtGrandTotal.Text = "$" & LineAmount(txtPenniesTotal.Text) + LineAmount(txtNickelsTotal.Text) + LineAmount(txtDimesTotal.Text) + LineAmount(txtQuartersTotal.Text) + LineAmount(txtHalfDollarTotal.Text) + LineAmount(txtDollarTotal.Text) + LineAmount(txtTwoTotal.Text) + LineAmount(txtFiveTotal.Text) + LineAmount(txtTenTotal.Text) + LineAmount(txtTwentyTotal.Text) + LineAmount(txtFiftyTotal.Text) + LineAmount(txtHundredTotal.Text)
    End Sub
    ''' <summary>
    ''' Reads a line total in the current culture, the form in which the LostFocus handlers write
    ''' it. A line total that is still empty while the form is being built reads as 0.
    ''' </summary>
    Function LineAmount(ByVal total As String) As Double
        ' This check comes first because CDbl throws on an empty string.
        If total = "" Then Return 0
        ' Any other text that is not a number would throw here, which is why the LostFocus
        ' handlers write only a product or "0" into the total boxes.
        Return CDbl(total)
    End Function
    ''' <summary>
    ''' Val reads the leading digits and returns 0 for an empty box, so "1,000" counts as 1. It
    ''' also accepts decimals, so 1.5 counts as 1.5 pieces.
    ''' </summary>
    Sub UpdateCount()
        'Change number of total count in hand
        txtCoinCount.Text = Val(txtPennies.Text) + Val(txtNickels.Text) + Val(txtDimes.Text) + Val(txtQuarters.Text) + Val(txtHalf.Text) + Val(txtDollars.Text) + Val(txtTwo.Text) + Val(txtFive.Text) + Val(txtTen.Text) + Val(txtTwenty.Text) + Val(txtFifty.Text) + Val(txthundred.Text)
    End Sub
    Private Sub txtGrandTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrandTotal.TextChanged
    End Sub
End Class
