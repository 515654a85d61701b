' Drives Form1 as the program builds it: shown, then its real buttons and timer.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new test class instance for each test, so every test starts from a fresh
    ''' Form1 with zero points and no upgrades.
    ''' </summary>
    Private ReadOnly game As New Form1()

    Public Sub New()
        ' Button.PerformClick only raises Click on a selectable button, so the form must be shown
        ' before the tests click anything.
        game.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list first because closing a form removes it from the
        ' collection being walked; this also closes the win dialog.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    Private Function Points() As Integer
        ' The click button doubles as the score display, so the score is parsed from its text, and
        ' CInt fails while that text is not a number.
        Return CInt(game.bClick.Text)
    End Function

    Private Sub ClickTo(target As Integer)
        ' It stops at the first score at or above target, so multi-point clicks can overshoot: at
        ' 4 a click, 98 becomes 102.
        While Points() < target
            game.bClick.PerformClick()
        End While
    End Sub

    Private Sub Tick()
        ' Calling the timer's protected OnTick runs the Tick handler once, right away, with no
        ' wait for the interval.
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(game.tXpps, {EventArgs.Empty})
    End Sub

    Private Function Upgrades() As Button()
        Return {game.bPu01, game.bPu02, game.bPu03, game.bPu04, game.bPu05}
    End Function

    <Fact>
    Public Sub WindowOpensWithNothingToBuy()
        Assert.Equal("Click forever Demo", game.Text)
        Assert.NotNull(game.Icon)
        Assert.Equal("0", game.bClick.Text)
        Assert.All(Upgrades(), Sub(b) Assert.False(b.Enabled))
    End Sub

    <Fact>
    Public Sub ClickEarnsOnePoint()
        game.bClick.PerformClick()
        Assert.Equal(1, Points())
    End Sub

    <Fact>
    Public Sub UpgradeBeforeItsPriceBuysNothing()
        ' At 99 no upgrade is enabled, so PerformClick on bPu01 does nothing and the score stays
        ' 99.
        ClickTo(99)
        Assert.All(Upgrades(), Sub(b) Assert.False(b.Enabled))
        game.bPu01.PerformClick()
        Assert.Equal(99, Points())
        game.bClick.PerformClick()
        Assert.True(game.bPu01.Enabled)
    End Sub

    <Fact>
    Public Sub HundredPointUpgradeGivesTwoAClick()
        ClickTo(100)
        game.bPu01.PerformClick()
        Assert.Equal(0, Points())
        Assert.False(game.bPu01.Enabled)
        game.bClick.PerformClick()
        Assert.Equal(2, Points())
    End Sub

    <Fact>
    Public Sub TwoFiftyPointUpgradeGivesFourAClickAndLocksTheHundred()
        ClickTo(250)
        game.bPu02.PerformClick()
        Assert.Equal(0, Points())
        game.bClick.PerformClick()
        Assert.Equal(4, Points())
        ' Earning back 100 points checks that the cheaper click upgrade stays locked once the 250
        ' one is owned.
        ClickTo(100)
        Assert.False(game.bPu01.Enabled)
    End Sub

    <Fact>
    Public Sub OnePointPerSecond()
        ClickTo(250)
        game.bPu03.PerformClick()
        Assert.Equal(0, Points())
        Assert.True(game.tXpps.Enabled)
        Assert.Equal(1000, game.tXpps.Interval)
        Tick()
        Assert.Equal(1, Points())
    End Sub

    <Fact>
    Public Sub FivePointsPerSecondAndLocksOnePerSecond()
        ClickTo(500)
        game.bPu04.PerformClick()
        Assert.Equal(0, Points())
        Assert.True(game.tXpps.Enabled)
        Assert.Equal(200, game.tXpps.Interval)
        Tick()
        ' Each tick still adds one point; the 200 ms interval is what turns that into five per
        ' second.
        Assert.Equal(1, Points())
        ClickTo(250)
        Assert.False(game.bPu03.Enabled)
    End Sub

    <Fact>
    Public Sub WinShowsDialogStopsTimerAndLocksEveryUpgrade()
        ClickTo(500)
        game.bPu04.PerformClick()
        ClickTo(1000)
        game.bPu05.PerformClick()
        Assert.Equal("You won!", game.bClick.Text)
        ' Single fails unless exactly one dialog is open.
        Dim dialog = Application.OpenForms.OfType(Of Dialog1)().Single()
        Assert.True(dialog.Visible)
        Assert.False(game.tXpps.Enabled)
        dialog.OK_Button.PerformClick()
        Assert.False(dialog.Visible)
        game.bClick.PerformClick()
        ClickTo(1000)
        Assert.All(Upgrades(), Sub(b) Assert.False(b.Enabled))
    End Sub
End Class
