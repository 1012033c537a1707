''' <summary>
''' Each count box pairs with a read-only line-total box. Leaving a count box fills its line total,
''' which raises TextChanged and refreshes the grand total. UpdateCount then refreshes the piece
''' count.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' This runs only when focus leaves the box, so totals do not change while the user is typing.
    ''' </summary>
    Private Sub txtPennies_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPennies.LostFocus
        If txtPennies.Text <> "" Then
            ' The text is converted to a number before multiplying, so seven pennies show 0.07.
            ' Text that cannot be read as a number throws InvalidCastException here.
            txtPenniesTotal.Text = txtPennies.Text * 0.01
            txtCoinCount.Text = txtCoinCount.Text + txtPennies.Text
        ElseIf txtPennies.Text = "" Then
            ' An emptied box is set back to "0" so its line and both totals read as zero. Setting
            ' Text from code does not raise LostFocus again.
            txtPenniesTotal.Text = "0"
            txtPennies.Text = "0"
        End If
        ' The count is rebuilt from all twelve boxes rather than added to, so leaving the same box
        ' twice never counts its pieces twice.
        UpdateCount()
    End Sub
    Private Sub txtNickels_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNickels.LostFocus
        If txtNickels.Text <> "" Then
            txtNickelsTotal.Text = txtNickels.Text * 0.05
            txtCoinCount.Text = txtCoinCount.Text + txtNickels.Text
        ElseIf txtNickels.Text = "" Then
            txtNickelsTotal.Text = "0"
            txtNickels.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtDimes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDimes.LostFocus
        If txtDimes.Text <> "" Then
            txtDimesTotal.Text = txtDimes.Text * 0.1
            txtCoinCount.Text = txtCoinCount.Text + txtDimes.Text
        ElseIf txtDimes.Text = "" Then
            txtDimesTotal.Text = "0"
            txtDimes.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtQuarters_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuarters.LostFocus
        If txtQuarters.Text <> "" Then
            txtQuartersTotal.Text = txtQuarters.Text * 0.25
            txtCoinCount.Text = txtCoinCount.Text + txtQuarters.Text
        ElseIf txtQuarters.Text = "" Then
            txtQuartersTotal.Text = "0"
            txtQuarters.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtHalf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHalf.LostFocus
        If txtHalf.Text <> "" Then
            txtHalfDollarTotal.Text = txtHalf.Text * 0.5
            txtCoinCount.Text = txtCoinCount.Text + txtHalf.Text
        ElseIf txtHalf.Text = "" Then
            txtHalfDollarTotal.Text = "0"
            txtHalf.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtDollars_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDollars.LostFocus
        If txtDollars.Text <> "" Then
            ' Multiplying by 1 still converts the text to a number, so "007" shows as 7.
            txtDollarTotal.Text = txtDollars.Text * 1
            txtCoinCount.Text = txtCoinCount.Text + txtDollars.Text
        ElseIf txtDollars.Text = "" Then
            txtDollarTotal.Text = "0"
            txtDollars.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtTwo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTwo.LostFocus
        If txtTwo.Text <> "" Then
            txtTwoTotal.Text = txtTwo.Text * 2
            txtCoinCount.Text = txtCoinCount.Text + txtTwo.Text
        ElseIf txtTwo.Text = "" Then
            txtTwoTotal.Text = "0"
            txtTwo.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtFive_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFive.LostFocus
        If txtFive.Text <> "" Then
            txtFiveTotal.Text = txtFive.Text * 5
            txtCoinCount.Text = txtCoinCount.Text + txtFive.Text
        ElseIf txtFive.Text = "" Then
            txtFive.Text = "0"
            txtFiveTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtTen_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTen.LostFocus
        If txtTen.Text <> "" Then
            txtTenTotal.Text = txtTen.Text * 10
            txtCoinCount.Text = txtCoinCount.Text + txtTen.Text
        ElseIf txtTen.Text = "" Then
            txtTen.Text = "0"
            txtTenTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtTwenty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTwenty.LostFocus
        If txtTwenty.Text <> "" Then
            txtTwentyTotal.Text = txtTwenty.Text * 20
            txtCoinCount.Text = txtCoinCount.Text + txtTwenty.Text
        ElseIf txtTwenty.Text = "" Then
            txtTwenty.Text = "0"
            txtTwentyTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txtFifty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFifty.LostFocus
        If txtFifty.Text <> "" Then
            txtFiftyTotal.Text = txtFifty.Text * 50
            txtCoinCount.Text = txtCoinCount.Text + txtFifty.Text
        ElseIf txtFifty.Text = "" Then
            txtFifty.Text = "0"
            txtFiftyTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    Private Sub txthundred_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txthundred.LostFocus
        If txthundred.Text <> "" Then
            txtHundredTotal.Text = txthundred.Text * 100
            txtCoinCount.Text = txtCoinCount.Text + txthundred.Text
        ElseIf txthundred.Text = "" Then
            txthundred.Text = "0"
            txtHundredTotal.Text = "0"
        End If
        UpdateCount()
    End Sub
    ''' <summary>
    ''' The line-total boxes are read-only, so these handlers fire only when a LostFocus handler
    ''' writes a line total.
    ''' </summary>
    Private Sub txtPenniesTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPenniesTotal.TextChanged
        UpdateTotal()
    End Sub
    Private Sub txtNickelsTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNickelsTotal.TextChanged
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
    ''' This reads all twelve line totals, so every line total must be a number Val can read, or it
    ''' adds nothing.
    ''' </summary>
    Sub UpdateTotal()
        'Change number of the total cash in hand
        txtGrandTotal.Text = "$" & Val(txtPenniesTotal.Text) + Val(txtNickelsTotal.Text) + Val(txtDimesTotal.Text) + Val(txtQuartersTotal.Text) + Val(txtHalfDollarTotal.Text) + Val(txtDollarTotal.Text) + Val(txtTwoTotal.Text) + Val(txtFiveTotal.Text) + Val(txtTenTotal.Text) + Val(txtTwentyTotal.Text) + Val(txtFiftyTotal.Text) + Val(txtHundredTotal.Text)
    End Sub
    ''' <summary>
    ''' Val reads the leading digits and returns 0 for an empty box, so "12abc" counts as 12. It
    ''' also accepts decimals, so 1.5 counts as 1.5 pieces.
    ''' </summary>
    Sub UpdateCount()
        'Change number of total count in hand
        txtCoinCount.Text = Val(txtPennies.Text) + Val(txtNickels.Text) + Val(txtDimes.Text) + Val(txtQuarters.Text) + Val(txtHalf.Text) + Val(txtDollars.Text) + Val(txtTwo.Text) + Val(txtFive.Text) + Val(txtTen.Text) + Val(txtTwenty.Text) + Val(txtFifty.Text) + Val(txthundred.Text)
    End Sub
    Private Sub txtGrandTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrandTotal.TextChanged
    End Sub
End Class
