Imports System.Windows.Forms
Imports Xunit

' One class, so that xunit runs these one at a time.
Public Class CoinCounterTests
    Implements IDisposable

    ''' <summary>
    ''' xunit builds a new instance of this class for each test, so every test starts on a fresh
    ''' form with all counts at their defaults.
    ''' </summary>
    Private ReadOnly form As New frmMain()

    Public Sub New()
        form.Show()
        ' Pumping the message queue lets the form finish showing before any test touches its
        ' controls.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    ' Types a count into a box and tabs on to the next one, as a user does.
    Private Sub Enter(box As String, count As String)
        ' The lookup is by control name and searches only the form's direct children.
        Dim countBox = form.Controls(box)
        countBox.Focus()
        Application.DoEvents()
        countBox.Text = count
        ' Moving focus forward makes the box lose focus, as a Tab does, and the line and grand
        ' totals are checked only after that.
        form.SelectNextControl(countBox, True, True, False, True)
        Application.DoEvents()
    End Sub

    Private Function Shown(box As String) As String
        Return form.Controls(box).Text
    End Function

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CoinCounter.exe")
        Using program = Process.Start("mono", """" & exe & """")
            Try
                ' WaitForExit returns False if the program is still running after five seconds,
                ' which is the passing case.
                Assert.False(program.WaitForExit(5000), "CoinCounter.exe ended at start")
            Finally
                ' Killing in Finally stops the program even when the assertion fails.
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LeavingACountBoxFillsItsLineTotal()
        Enter("txtPennies", "7")
        Enter("txtTwenty", "3")
        Assert.Equal("0.07", Shown("txtPenniesTotal"))
        Assert.Equal("60", Shown("txtTwentyTotal"))
        ' A non-numeric count is expected to reset both the box and its line total to 0.
        Enter("txtDimes", "a")
        Assert.Equal("0", Shown("txtDimes"))
        Assert.Equal("0", Shown("txtDimesTotal"))
    End Sub

    <Fact>
    Public Sub LineTotalsAddUpToTheGrandTotal()
        Assert.Equal("$0", Shown("txtGrandTotal"))
        Enter("txtPennies", "7")
        Enter("txtNickels", "3")
        Enter("txtDollars", "2")
        ' 7 × 0.01 + 3 × 0.05 + 2 × 1 = 0.07 + 0.15 + 2 = 2.22.
        Assert.Equal("$2.22", Shown("txtGrandTotal"))
    End Sub

    <Fact>
    Public Sub PieceCountIsRebuiltFromAllBoxes()
        Enter("txtPennies", "7")
        Enter("txtNickels", "3")
        Enter("txtDollars", "2")
        ' Entering pennies a second time must not add them again: 7 + 3 + 2 = 12, not 19.
        Enter("txtPennies", "7")
        Assert.Equal("12", Shown("txtCoinCount"))
    End Sub

    <Fact>
    Public Sub EmptiedBoxGoesBackToZero()
        Enter("txtNickels", "3")
        Enter("txtDollars", "2")
        Enter("txtNickels", "")
        Assert.Equal("0", Shown("txtNickels"))
        Assert.Equal("0", Shown("txtNickelsTotal"))
        ' Only the two dollars remain, giving $2 and a count of 2.
        Assert.Equal("$2", Shown("txtGrandTotal"))
        Assert.Equal("2", Shown("txtCoinCount"))
    End Sub
End Class
