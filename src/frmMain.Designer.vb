<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPennies = New System.Windows.Forms.TextBox
        Me.txtTwo = New System.Windows.Forms.TextBox
        Me.txtFive = New System.Windows.Forms.TextBox
        Me.txtTwenty = New System.Windows.Forms.TextBox
        Me.txtGrandTotal = New System.Windows.Forms.TextBox
        Me.txtCoinCount = New System.Windows.Forms.TextBox
        Me.txthundred = New System.Windows.Forms.TextBox
        Me.txtFifty = New System.Windows.Forms.TextBox
        Me.txtTen = New System.Windows.Forms.TextBox
        Me.txtDollars = New System.Windows.Forms.TextBox
        Me.txtHalf = New System.Windows.Forms.TextBox
        Me.txtQuarters = New System.Windows.Forms.TextBox
        Me.txtDimes = New System.Windows.Forms.TextBox
        Me.txtNickels = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtPenniesTotal = New System.Windows.Forms.TextBox
        Me.txtNickelsTotal = New System.Windows.Forms.TextBox
        Me.txtDimesTotal = New System.Windows.Forms.TextBox
        Me.txtQuartersTotal = New System.Windows.Forms.TextBox
        Me.txtHalfDollarTotal = New System.Windows.Forms.TextBox
        Me.txtDollarTotal = New System.Windows.Forms.TextBox
        Me.txtTwoTotal = New System.Windows.Forms.TextBox
        Me.txtFiveTotal = New System.Windows.Forms.TextBox
        Me.txtTenTotal = New System.Windows.Forms.TextBox
        Me.txtTwentyTotal = New System.Windows.Forms.TextBox
        Me.txtFiftyTotal = New System.Windows.Forms.TextBox
        Me.txtHundredTotal = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(97, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pennies:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(81, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Half Dollar:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(92, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Quarters:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(107, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Dimes:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(101, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Nickels:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(71, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 18)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "One Dollars:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(70, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 18)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Two Dollars:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(72, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 18)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Five Dollars:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(52, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 18)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Twenty Dollars:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(74, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 18)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Ten Dollars:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(72, 199)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 18)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Fifty Dollars:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 217)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(151, 18)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "One Hundred Dollars:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(261, 256)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 20)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "TOTAL:"
        '
        'txtPennies
        '
        Me.txtPennies.Location = New System.Drawing.Point(182, 16)
        Me.txtPennies.Name = "txtPennies"
        Me.txtPennies.Size = New System.Drawing.Size(70, 20)
        Me.txtPennies.TabIndex = 1
        Me.txtPennies.Text = "0"
        '
        'txtTwo
        '
        Me.txtTwo.Location = New System.Drawing.Point(182, 125)
        Me.txtTwo.Name = "txtTwo"
        Me.txtTwo.Size = New System.Drawing.Size(70, 20)
        Me.txtTwo.TabIndex = 7
        Me.txtTwo.Text = "0"
        '
        'txtFive
        '
        Me.txtFive.Location = New System.Drawing.Point(182, 143)
        Me.txtFive.Name = "txtFive"
        Me.txtFive.Size = New System.Drawing.Size(70, 20)
        Me.txtFive.TabIndex = 8
        Me.txtFive.Text = "0"
        '
        'txtTwenty
        '
        Me.txtTwenty.Location = New System.Drawing.Point(182, 179)
        Me.txtTwenty.Name = "txtTwenty"
        Me.txtTwenty.Size = New System.Drawing.Size(70, 20)
        Me.txtTwenty.TabIndex = 10
        Me.txtTwenty.Text = "0"
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.Location = New System.Drawing.Point(325, 256)
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.ReadOnly = True
        Me.txtGrandTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtGrandTotal.TabIndex = 17
        Me.txtGrandTotal.Text = "0"
        Me.txtGrandTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoinCount
        '
        Me.txtCoinCount.Location = New System.Drawing.Point(182, 256)
        Me.txtCoinCount.Name = "txtCoinCount"
        Me.txtCoinCount.ReadOnly = True
        Me.txtCoinCount.Size = New System.Drawing.Size(70, 20)
        Me.txtCoinCount.TabIndex = 18
        Me.txtCoinCount.Text = "0"
        '
        'txthundred
        '
        Me.txthundred.Location = New System.Drawing.Point(182, 215)
        Me.txthundred.Name = "txthundred"
        Me.txthundred.Size = New System.Drawing.Size(70, 20)
        Me.txthundred.TabIndex = 12
        Me.txthundred.Text = "0"
        '
        'txtFifty
        '
        Me.txtFifty.Location = New System.Drawing.Point(182, 197)
        Me.txtFifty.Name = "txtFifty"
        Me.txtFifty.Size = New System.Drawing.Size(70, 20)
        Me.txtFifty.TabIndex = 11
        Me.txtFifty.Text = "0"
        '
        'txtTen
        '
        Me.txtTen.Location = New System.Drawing.Point(182, 161)
        Me.txtTen.Name = "txtTen"
        Me.txtTen.Size = New System.Drawing.Size(70, 20)
        Me.txtTen.TabIndex = 9
        Me.txtTen.Text = "0"
        '
        'txtDollars
        '
        Me.txtDollars.Location = New System.Drawing.Point(182, 107)
        Me.txtDollars.Name = "txtDollars"
        Me.txtDollars.Size = New System.Drawing.Size(70, 20)
        Me.txtDollars.TabIndex = 6
        Me.txtDollars.Text = "0"
        '
        'txtHalf
        '
        Me.txtHalf.Location = New System.Drawing.Point(182, 89)
        Me.txtHalf.Name = "txtHalf"
        Me.txtHalf.Size = New System.Drawing.Size(70, 20)
        Me.txtHalf.TabIndex = 5
        Me.txtHalf.Text = "0"
        '
        'txtQuarters
        '
        Me.txtQuarters.Location = New System.Drawing.Point(182, 71)
        Me.txtQuarters.Name = "txtQuarters"
        Me.txtQuarters.Size = New System.Drawing.Size(70, 20)
        Me.txtQuarters.TabIndex = 4
        Me.txtQuarters.Text = "0"
        '
        'txtDimes
        '
        Me.txtDimes.Location = New System.Drawing.Point(182, 53)
        Me.txtDimes.Name = "txtDimes"
        Me.txtDimes.Size = New System.Drawing.Size(70, 20)
        Me.txtDimes.TabIndex = 3
        Me.txtDimes.Text = "0"
        '
        'txtNickels
        '
        Me.txtNickels.Location = New System.Drawing.Point(182, 35)
        Me.txtNickels.Name = "txtNickels"
        Me.txtNickels.Size = New System.Drawing.Size(70, 20)
        Me.txtNickels.TabIndex = 2
        Me.txtNickels.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(46, 254)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(116, 20)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "# of Coins/Bills:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(272, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 18)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "x .01 ="
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(272, 37)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 18)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "x .05 ="
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(272, 55)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 18)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "x .10 ="
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(272, 73)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 18)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "x .25 ="
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(272, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 18)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "x .50 ="
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(272, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 18)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "x 01 = "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(272, 127)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 18)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "x 02 ="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(272, 145)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 18)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "x 05 ="
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(272, 163)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 18)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "x 10 ="
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(272, 181)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 18)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "x 20 ="
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(272, 199)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 18)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "x 50 ="
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(272, 217)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 18)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "x 100 ="
        '
        'txtPenniesTotal
        '
        Me.txtPenniesTotal.Location = New System.Drawing.Point(325, 17)
        Me.txtPenniesTotal.Name = "txtPenniesTotal"
        Me.txtPenniesTotal.ReadOnly = True
        Me.txtPenniesTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtPenniesTotal.TabIndex = 40
        Me.txtPenniesTotal.Text = "0"
        Me.txtPenniesTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNickelsTotal
        '
        Me.txtNickelsTotal.Location = New System.Drawing.Point(325, 35)
        Me.txtNickelsTotal.Name = "txtNickelsTotal"
        Me.txtNickelsTotal.ReadOnly = True
        Me.txtNickelsTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtNickelsTotal.TabIndex = 41
        Me.txtNickelsTotal.Text = "0"
        Me.txtNickelsTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDimesTotal
        '
        Me.txtDimesTotal.Location = New System.Drawing.Point(325, 53)
        Me.txtDimesTotal.Name = "txtDimesTotal"
        Me.txtDimesTotal.ReadOnly = True
        Me.txtDimesTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtDimesTotal.TabIndex = 42
        Me.txtDimesTotal.Text = "0"
        Me.txtDimesTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuartersTotal
        '
        Me.txtQuartersTotal.Location = New System.Drawing.Point(325, 71)
        Me.txtQuartersTotal.Name = "txtQuartersTotal"
        Me.txtQuartersTotal.ReadOnly = True
        Me.txtQuartersTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtQuartersTotal.TabIndex = 43
        Me.txtQuartersTotal.Text = "0"
        Me.txtQuartersTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHalfDollarTotal
        '
        Me.txtHalfDollarTotal.Location = New System.Drawing.Point(325, 89)
        Me.txtHalfDollarTotal.Name = "txtHalfDollarTotal"
        Me.txtHalfDollarTotal.ReadOnly = True
        Me.txtHalfDollarTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtHalfDollarTotal.TabIndex = 44
        Me.txtHalfDollarTotal.Text = "0"
        Me.txtHalfDollarTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDollarTotal
        '
        Me.txtDollarTotal.Location = New System.Drawing.Point(325, 107)
        Me.txtDollarTotal.Name = "txtDollarTotal"
        Me.txtDollarTotal.ReadOnly = True
        Me.txtDollarTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtDollarTotal.TabIndex = 45
        Me.txtDollarTotal.Text = "0"
        Me.txtDollarTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTwoTotal
        '
        Me.txtTwoTotal.Location = New System.Drawing.Point(325, 125)
        Me.txtTwoTotal.Name = "txtTwoTotal"
        Me.txtTwoTotal.ReadOnly = True
        Me.txtTwoTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtTwoTotal.TabIndex = 46
        Me.txtTwoTotal.Text = "0"
        Me.txtTwoTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFiveTotal
        '
        Me.txtFiveTotal.Location = New System.Drawing.Point(325, 143)
        Me.txtFiveTotal.Name = "txtFiveTotal"
        Me.txtFiveTotal.ReadOnly = True
        Me.txtFiveTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtFiveTotal.TabIndex = 47
        Me.txtFiveTotal.Text = "0"
        Me.txtFiveTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTenTotal
        '
        Me.txtTenTotal.Location = New System.Drawing.Point(325, 161)
        Me.txtTenTotal.Name = "txtTenTotal"
        Me.txtTenTotal.ReadOnly = True
        Me.txtTenTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtTenTotal.TabIndex = 48
        Me.txtTenTotal.Text = "0"
        Me.txtTenTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTwentyTotal
        '
        Me.txtTwentyTotal.Location = New System.Drawing.Point(325, 179)
        Me.txtTwentyTotal.Name = "txtTwentyTotal"
        Me.txtTwentyTotal.ReadOnly = True
        Me.txtTwentyTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtTwentyTotal.TabIndex = 49
        Me.txtTwentyTotal.Text = "0"
        Me.txtTwentyTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFiftyTotal
        '
        Me.txtFiftyTotal.Location = New System.Drawing.Point(325, 197)
        Me.txtFiftyTotal.Name = "txtFiftyTotal"
        Me.txtFiftyTotal.ReadOnly = True
        Me.txtFiftyTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtFiftyTotal.TabIndex = 50
        Me.txtFiftyTotal.Text = "0"
        Me.txtFiftyTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHundredTotal
        '
        Me.txtHundredTotal.Location = New System.Drawing.Point(325, 215)
        Me.txtHundredTotal.Name = "txtHundredTotal"
        Me.txtHundredTotal.ReadOnly = True
        Me.txtHundredTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtHundredTotal.TabIndex = 51
        Me.txtHundredTotal.Text = "0"
        Me.txtHundredTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 286)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(409, 46)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Information:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(16, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(203, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Created by: SAM RIVERS on 05/01/07"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 342)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtHundredTotal)
        Me.Controls.Add(Me.txtFiftyTotal)
        Me.Controls.Add(Me.txtTwentyTotal)
        Me.Controls.Add(Me.txtTenTotal)
        Me.Controls.Add(Me.txtFiveTotal)
        Me.Controls.Add(Me.txtTwoTotal)
        Me.Controls.Add(Me.txtDollarTotal)
        Me.Controls.Add(Me.txtHalfDollarTotal)
        Me.Controls.Add(Me.txtQuartersTotal)
        Me.Controls.Add(Me.txtDimesTotal)
        Me.Controls.Add(Me.txtNickelsTotal)
        Me.Controls.Add(Me.txtPenniesTotal)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtNickels)
        Me.Controls.Add(Me.txtDimes)
        Me.Controls.Add(Me.txtQuarters)
        Me.Controls.Add(Me.txtHalf)
        Me.Controls.Add(Me.txtDollars)
        Me.Controls.Add(Me.txtTen)
        Me.Controls.Add(Me.txtFifty)
        Me.Controls.Add(Me.txthundred)
        Me.Controls.Add(Me.txtCoinCount)
        Me.Controls.Add(Me.txtGrandTotal)
        Me.Controls.Add(Me.txtTwenty)
        Me.Controls.Add(Me.txtFive)
        Me.Controls.Add(Me.txtTwo)
        Me.Controls.Add(Me.txtPennies)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmMain"
        Me.Text = "Sam's CoinCounter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPennies As System.Windows.Forms.TextBox
    Friend WithEvents txtTwo As System.Windows.Forms.TextBox
    Friend WithEvents txtFive As System.Windows.Forms.TextBox
    Friend WithEvents txtTwenty As System.Windows.Forms.TextBox
    Friend WithEvents txtGrandTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtCoinCount As System.Windows.Forms.TextBox
    Friend WithEvents txthundred As System.Windows.Forms.TextBox
    Friend WithEvents txtFifty As System.Windows.Forms.TextBox
    Friend WithEvents txtTen As System.Windows.Forms.TextBox
    Friend WithEvents txtDollars As System.Windows.Forms.TextBox
    Friend WithEvents txtHalf As System.Windows.Forms.TextBox
    Friend WithEvents txtQuarters As System.Windows.Forms.TextBox
    Friend WithEvents txtDimes As System.Windows.Forms.TextBox
    Friend WithEvents txtNickels As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtPenniesTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtNickelsTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtDimesTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtQuartersTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtHalfDollarTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtDollarTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTwoTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtFiveTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTenTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTwentyTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtFiftyTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtHundredTotal As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label

End Class
