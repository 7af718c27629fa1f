''' <summary>
''' Runs a timed puzzle in which three indicator boxes must turn lime before a countdown reaches
''' zero, and any wrong input ends the round in a loss. Key 3 lights PictureBox4, the key sequence
''' 4, 8, 1 lights PictureBox2 through numPadProgress, and choosing A-W49 in ComboBox1 lights
''' PictureBox5. Each success plays a buzzer, and Timer1 then resumes the ticking loop. The check
''' timer polls the three colours for a win, while countdown counts down toward a loss. Both endings
''' reach Timer3, which returns to frmmenu; the loss path gets there through Timer2 first.
''' </summary>
Public Class Level1Form

    ''' <summary>
    ''' Tracks the 4-8-1 sequence: it is 0 when nothing has matched, 1 after key 4, and 2 after 4
    ''' then 8; key 1 at 2 completes the sequence and resets it to 0.
    ''' </summary>
    Dim numPadProgress As Integer = 0
    ''' <summary>
    ''' Ticks left before the round is lost; countdown_Tick lowers it by one per tick, so the round
    ''' ends on the 300th tick.
    ''' </summary>
    Dim count As Integer = 300
    Private Sub lvl1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        frmhandbuch.Show()
        ' BackgroundLoop repeats the tick sound until another Play or Stop; success handlers
        ' interrupt it with the buzzer, and Timer1 restarts it.
        My.Computer.Audio.Play(My.Resources.wavticksound, AudioPlayMode.BackgroundLoop)
    End Sub

    ''' <summary>
    ''' Shows frmhandbuch again, the same form that Load opens.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        frmhandbuch.Show()
    End Sub

    ''' <summary>
    ''' Key 3 lights the Button Case indicator and leaves numPadProgress unchanged.
    ''' </summary>
    Private Sub btnnum3_Click(sender As Object, e As EventArgs) Handles NumPadThreeButton.Click
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.buzzersound, AudioPlayMode.Background)
        Me.PictureBox4.BackColor = Color.Lime
        ' Playing the buzzer replaced the looping tick, so Timer1 brings the loop back after one
        ' interval.
        Me.Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        My.Computer.Audio.Play(My.Resources.wavticksound, AudioPlayMode.BackgroundLoop)
        ' Stopping here makes Timer1 fire once per success; without it, the tick loop would be
        ' restarted on every interval.
        Me.Timer1.Stop()
    End Sub

    Private Sub btnnum4_Click(sender As Object, e As EventArgs) Handles NumPadFourButton.Click
        ' Key 4 sets progress to 1 from any state, so it also restarts a sequence midway: 4, 8, 4
        ' leaves progress at 1.
        numPadProgress = 1
    End Sub

    Private Sub btnnum8_Click(sender As Object, e As EventArgs) Handles NumPadEightButton.Click
        ' Key 8 advances only right after a 4; in any other state, such as 8 pressed first or 8
        ' pressed twice, it is a loss.
        If numPadProgress = 1 Then
            numPadProgress = 2
        Else
            ' This is the loss path that every wrong input shares: it stops the win check and
            ' countdown, shows PictureBox6, and lets Timer2 reveal Label1 later.
            check.Stop()
            countdown.Stop()
            frmhandbuch.Close()
            My.Computer.Audio.Stop()
            Me.PictureBox6.BringToFront()
            Me.PictureBox6.Visible = True
            Me.Timer2.Start()
            My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub btnnum1_Click(sender As Object, e As EventArgs) Handles NumPadOneButton.Click
        ' Key 1 completes the sequence only at progress 2; the reset to 0 means a later 1 without
        ' a fresh 4, 8 counts as a loss.
        If numPadProgress = 2 Then
            numPadProgress = 0
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.buzzersound, AudioPlayMode.Background)
            Me.PictureBox2.BackColor = Color.Lime
            Me.Timer1.Start()
        Else
            check.Stop()
            countdown.Stop()
            frmhandbuch.Close()
            My.Computer.Audio.Stop()
            Me.PictureBox6.BringToFront()
            Me.PictureBox6.Visible = True
            Me.Timer2.Start()
            My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub countdown_Tick(sender As Object, e As EventArgs) Handles countdown.Tick
        count -= 1
        Me.Label2.Text = count.ToString
        If count = 0 Then
            frmhandbuch.Close()
            My.Computer.Audio.Stop()
            Me.PictureBox6.BringToFront()
            Me.PictureBox6.Visible = True
            Me.Timer2.Start()
            My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
            ' Stopping here lets the zero check fire once, and no win check follows the loss.
            countdown.Stop()
            check.Stop()
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Label1 appears one Timer2 interval after PictureBox6, and Timer3 then closes the level.
        Me.Timer3.Start()
        Me.Label1.BringToFront()
        Me.Label1.Visible = True
        Me.Timer2.Stop()
    End Sub

    Private Sub check_Tick(sender As Object, e As EventArgs) Handles check.Tick
        ' All three indicators must be lime on the same poll, whatever order the player solved
        ' them in.
        If PictureBox2.BackColor = Color.Lime And PictureBox4.BackColor = Color.Lime And PictureBox5.BackColor = Color.Lime Then
            check.Stop()
            countdown.Stop()
            frmhandbuch.Close()
            My.Computer.Audio.Stop()
            Me.PictureBox6.BringToFront()
            Me.PictureBox6.Visible = True
            Me.Label1.Text = "           Gewonnen" & vbCrLf & "Du hast die Bombe entschärft"
            Me.Label1.BringToFront()
            ' Sets aivlvl2 to True, which happens only on this win path.
            My.Settings.aivlvl2 = True
            Me.Label1.Visible = True
            ' The win path skips Timer2, so Label1 shows at once and only Timer3's delay remains.
            Me.Timer3.Start()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Any selection other than A-W49 is a loss at once, even a first pick the player meant to
        ' change.
        If ComboBox1.Text = "A-W49" Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.buzzersound, AudioPlayMode.Background)
            Me.PictureBox5.BackColor = Color.Lime
            Me.Timer1.Start()
        Else

            check.Stop()
            countdown.Stop()
            frmhandbuch.Close()
            My.Computer.Audio.Stop()
            Me.PictureBox6.BringToFront()
            Me.PictureBox6.Visible = True
            Me.Timer2.Start()
            My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Keys 2, 5, 6, 7 and 9 are in no solution and always end the round.
    ''' </summary>
    Private Sub btnnum5_Click(sender As Object, e As EventArgs) Handles NumPadFiveButton.Click
        check.Stop()
        countdown.Stop()
        frmhandbuch.Close()
        My.Computer.Audio.Stop()
        Me.PictureBox6.BringToFront()
        Me.PictureBox6.Visible = True
        Me.Timer2.Start()
        My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' This is the same immediate loss as key 5.
    ''' </summary>
    Private Sub btnnum2_Click(sender As Object, e As EventArgs) Handles NumPadTwoButton.Click
        check.Stop()
        countdown.Stop()
        frmhandbuch.Close()
        My.Computer.Audio.Stop()
        Me.PictureBox6.BringToFront()
        Me.PictureBox6.Visible = True
        Me.Timer2.Start()
        My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' This is the same immediate loss as key 5.
    ''' </summary>
    Private Sub btnnum6_Click(sender As Object, e As EventArgs) Handles NumPadSixButton.Click
        check.Stop()
        countdown.Stop()
        frmhandbuch.Close()
        My.Computer.Audio.Stop()
        Me.PictureBox6.BringToFront()
        Me.PictureBox6.Visible = True
        Me.Timer2.Start()
        My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' This is the same immediate loss as key 5.
    ''' </summary>
    Private Sub btnnum7_Click(sender As Object, e As EventArgs) Handles NumPadSevenButton.Click
        check.Stop()
        countdown.Stop()
        frmhandbuch.Close()
        My.Computer.Audio.Stop()
        Me.PictureBox6.BringToFront()
        Me.PictureBox6.Visible = True
        Me.Timer2.Start()
        My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' This is the same immediate loss as key 5.
    ''' </summary>
    Private Sub btnnum9_Click(sender As Object, e As EventArgs) Handles NumPadNineButton.Click
        check.Stop()
        countdown.Stop()
        frmhandbuch.Close()
        My.Computer.Audio.Stop()
        Me.PictureBox6.BringToFront()
        Me.PictureBox6.Visible = True
        Me.Timer2.Start()
        My.Computer.Audio.Play(My.Resources.time_out, AudioPlayMode.Background)
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' Both win and loss end here: it opens frmmenu, then closes frmintro, frmhandbuch and this
        ' form.
        frmmenu.Show()
        frmintro.Close()
        frmhandbuch.Close()
        Me.Close()
    End Sub
End Class
