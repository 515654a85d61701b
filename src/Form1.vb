''' <summary>
''' A click-counter game. Each click of bClick adds one plus the bonus held in clickplus, and five
''' purchase buttons spend that count on upgrades. Every handler that changes clickcount writes it
''' to bClick's text and then calls GetRefresh, which enables a purchase button only while the count
''' covers its price and its purchase flag is still 0. The timer tXpps adds one point per tick once
''' upgrade 3 or 4 starts it. Buying upgrade 5 ends the game: it sets every flag and stops the
''' timer.
''' </summary>
Public Class Form1
    Dim clickcount As Integer = 0
    Dim clickplus As Integer = 0
    Dim purchase01 As Integer = 0
    Dim purchase02 As Integer = 0
    Dim purchase03 As Integer = 0
    Dim purchase04 As Integer = 0
    Dim purchase05 As Integer = 0
    ''' <summary>
    ''' The thresholds 100, 250, 250, 500 and 1000 match what each purchase handler subtracts. A
    ''' flag set to 1 keeps its button disabled from then on.
    ''' </summary>
    Function GetRefresh()
        If clickcount >= 100 And purchase01 = 0 Then
            bPu01.Enabled = True
        Else
            bPu01.Enabled = False
        End If
        If clickcount >= 250 And purchase02 = 0 Then
            bPu02.Enabled = True
        Else
            bPu02.Enabled = False
        End If
        If clickcount >= 250 And purchase03 = 0 Then
            bPu03.Enabled = True
        Else
            bPu03.Enabled = False
        End If
        If clickcount >= 500 And purchase04 = 0 Then
            bPu04.Enabled = True
        Else
            bPu04.Enabled = False
        End If
        If clickcount >= 1000 And purchase05 = 0 Then
            bPu05.Enabled = True
        Else
            bPu05.Enabled = False
        End If
    End Function

    Private Sub bClick_Click(sender As Object, e As EventArgs) Handles bClick.Click

        ' For example, with clickplus at 3 after upgrade 2, a click at 10 gives 14.
        clickcount = clickcount + 1 + clickplus
        bClick.Text = clickcount
        GetRefresh()
    End Sub

    Private Sub bPu01_Click(sender As Object, e As EventArgs) Handles bPu01.Click
        clickcount = clickcount - 100
        bClick.Text = clickcount
        clickplus = 1
        purchase01 = 1
        bPu01.Enabled = False
        GetRefresh()
    End Sub

    Private Sub bPu02_Click(sender As Object, e As EventArgs) Handles bPu02.Click
        clickcount = clickcount - 250
        bClick.Text = clickcount
        ' The bonus is assigned, not added, so it is 3 whether or not upgrade 1 was bought.
        ' Setting purchase01 also stops upgrade 1 being offered afterwards.
        clickplus = 3
        purchase02 = 1
        purchase01 = 1
        bPu02.Enabled = False
        GetRefresh()
    End Sub

    Private Sub bPu03_Click(sender As Object, e As EventArgs) Handles bPu03.Click
        clickcount = clickcount - 250
        bClick.Text = clickcount
        ' This only starts the timer and leaves its interval as it is. Only upgrade 4 changes the
        ' interval.
        If tXpps.Enabled = False Then
            tXpps.Enabled = True
        End If

        purchase03 = 1
        bPu03.Enabled = False
        GetRefresh()
    End Sub
    Private Sub tXpps_Tick(sender As Object, e As EventArgs) Handles tXpps.Tick
        clickcount = clickcount + 1
        bClick.Text = clickcount
        GetRefresh()
    End Sub

    Private Sub llWeb_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llWeb.LinkClicked
        System.Diagnostics.Process.Start("http://games.example")

    End Sub


    Private Sub bPu04_Click(sender As Object, e As EventArgs) Handles bPu04.Click
        clickcount = clickcount - 500
        bClick.Text = clickcount
        ' At 200 ms the timer adds five points per second.
        tXpps.Interval = 200
        If tXpps.Enabled = False Then
            tXpps.Enabled = True
        End If
        purchase04 = 1
        ' Also retires upgrade 3, which would only start the timer that is already running.
        purchase03 = 1
        bPu04.Enabled = False
        GetRefresh()

    End Sub

    Private Sub bPu05_Click(sender As Object, e As EventArgs) Handles bPu05.Click
        clickcount = 0
        bClick.Text = "You won!"
        Dialog1.Show()
        purchase05 = 1
        purchase04 = 1
        purchase03 = 1
        purchase02 = 1
        purchase01 = 1

        ' Stopping the timer keeps its ticks from replacing the "You won!" text with a count.
        tXpps.Enabled = False
        bPu05.Enabled = False
        GetRefresh()
    End Sub
End Class
