'Spielt das Spiel über die Standardinstanzen von My.Forms, wie das Programm sie verbindet:
'Klicks und Auswahl an den Steuerelementen, Timer-Ticks über OnTick.
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' These are the same My.Forms default instances the program's own Show calls reach. Reading
    ''' one after it was disposed or set to Nothing yields a fresh form, which Dispose and the
    ''' replay test rely on.
    ''' </summary>
    Private ReadOnly Forms As Global.MissionDefusing.My.MyProject.MyForms = Global.MissionDefusing.My.MyProject.Forms

    'Ruft eine geschützte Ereignismethode wie OnTick oder OnClick auf.
    Private Shared Sub Fire(target As Object, method As String)
        ' Looks up a protected instance method by name, since event raisers such as OnTick cannot
        ' be called from outside the control.
        Dim m = target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic)
        ' Parameterless methods such as OnCreateMainForm get no arguments, and event raisers get
        ' EventArgs.Empty as their single argument.
        m.Invoke(target, If(m.GetParameters().Length = 0, Nothing, {EventArgs.Empty}))
    End Sub

    Private Function StartLevel() As Level1Form
        Forms.Level1Form.Show()
        Return Forms.Level1Form
    End Function

    Private Shared Sub Press(level As Level1Form, keys As String)
        For Each key As Char In keys
            ' Clicks the one button in GroupBox1 whose text equals the character. Single throws
            ' unless exactly one button matches, so every key in the string must exist once on the
            ' pad.
            level.GroupBox1.Controls.OfType(Of Button)().Single(Function(b) b.Text = key).PerformClick()
        Next
    End Sub

    Private Shared Function Lime(indicator As PictureBox) As Boolean
        Return indicator.BackColor = Color.Lime
    End Function

    ''' <summary>
    ''' Every set-off path must reach this state: manual hidden, PictureBox6 shown, Timer2 running
    ''' toward the result, Label1 still hidden, and both the countdown and check timers stopped.
    ''' </summary>
    Private Sub AssertSetOff(level As Level1Form)
        Assert.False(Forms.frmhandbuch.Visible)
        Assert.True(level.PictureBox6.Visible)
        Assert.True(level.Timer2.Enabled)
        Assert.False(level.Label1.Visible)
        Assert.False(level.countdown.Enabled)
        Assert.False(level.check.Enabled)
    End Sub

    ''' <summary>
    ''' This is the full winning route. The code 4-8-1-3 lights PictureBox2 and PictureBox4, pad
    ''' A-W49 lights PictureBox5, and then one check tick evaluates all three.
    ''' </summary>
    Private Function WinLevel() As Level1Form
        Dim level = StartLevel()
        Press(level, "4813")
        level.ComboBox1.SelectedItem = "A-W49"
        Fire(level.check, "OnTick")
        Return level
    End Function

    ''' <summary>
    ''' xUnit disposes the class after each test. Clearing the default instances makes the next test
    ''' get new forms instead of ones this test showed or changed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Level1Form = Nothing
        Forms.frmhandbuch = Nothing
        Forms.frmintro = Nothing
        Forms.frmmenu = Nothing
    End Sub

    <Fact>
    Public Sub Start_OpensTheMenuAndSavesSettingsOnExit()
        Dim app = Global.MissionDefusing.My.MyProject.Application
        ' The protected startup hook must make frmmenu the application's main form.
        Fire(app, "OnCreateMainForm")
        Assert.Same(Forms.frmmenu, app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app))

        Dim settings = Global.MissionDefusing.My.MySettings.Default
        ' False is saved to disk, then True is set only in memory. After Reload, True can come
        ' back only if OnShutdown saved the settings.
        settings.aivlvl2 = False
        settings.Save()
        settings.aivlvl2 = True
        Fire(app, "OnShutdown")
        settings.Reload()
        Assert.True(settings.aivlvl2)
    End Sub

    <Fact>
    Public Sub Menu_LeadsThroughTheIntroToLevel1()
        Forms.frmmenu.Show()
        Forms.frmmenu.Level1Button.PerformClick()
        Assert.True(Forms.frmintro.Visible)
        Assert.False(Forms.frmmenu.Visible)
        Forms.frmintro.StartButton.PerformClick()
        Assert.True(Forms.Level1Form.Visible)
    End Sub

    <Fact>
    Public Sub LevelStart_ShowsTheManualOnTopAndCountsDownFrom300()
        Dim level = StartLevel()
        Assert.True(Forms.frmhandbuch.Visible)
        Assert.True(Forms.frmhandbuch.TopMost)
        ' One tick takes 300 to 299, which proves the start value without waiting for the real
        ' timer.
        Fire(level.countdown, "OnTick")
        Assert.Equal("299", level.Label2.Text)
    End Sub

    <Fact>
    Public Sub ManualIcon_ShowsTheClosedManualAgain()
        Dim level = StartLevel()
        Forms.frmhandbuch.Close()
        ' The manual icon must bring up the manual even after Close. If the closed form was
        ' disposed, the default instance supplies a new one.
        Fire(level.PictureBox3, "OnClick")
        Assert.True(Forms.frmhandbuch.Visible)
        Assert.Contains("4, 8, 1", Forms.frmhandbuch.Label1.Text)
        Assert.Contains("A-W49", Forms.frmhandbuch.Label1.Text)
    End Sub

    <Theory>
    <InlineData("481")>
    <InlineData("48481")>
    Public Sub NumPad_481LightsItsIndicatorAnd4StartsTheSequenceOver(keys As String)
        ' For 48481, the second 4 restarts the sequence, so it ends the same as 481.
        Dim level = StartLevel()
        Press(level, keys)
        Assert.True(Lime(level.PictureBox2))
        Assert.False(level.PictureBox6.Visible)
    End Sub

    <Fact>
    Public Sub ButtonCase_3LightsItsIndicatorAndKeepsTheSequence()
        Dim level = StartLevel()
        ' The 3 between 4 and 81 lights PictureBox4 without breaking the 4-8-1 run.
        Press(level, "4381")
        Assert.True(Lime(level.PictureBox4))
        Assert.True(Lime(level.PictureBox2))
    End Sub

    <Fact>
    Public Sub SelectPad_AW49LightsItsIndicatorAndAnotherPadSetsTheBombOff()
        Dim level = StartLevel()
        level.ComboBox1.SelectedItem = "A-W49"
        Assert.True(Lime(level.PictureBox5))
        Assert.False(level.PictureBox6.Visible)
        ' Choosing any other pad after the correct one still sets the bomb off.
        level.ComboBox1.SelectedItem = "A-L82"
        AssertSetOff(level)
    End Sub

    <Fact>
    Public Sub Win_AllThreeIndicatorsDefuseTheBombAndUnlockLevel2()
        ' The flag is reset first, so the assertion below shows that the win itself set it.
        Global.MissionDefusing.My.MySettings.Default.aivlvl2 = False
        Dim level = WinLevel()
        Assert.True(level.PictureBox6.Visible)
        Assert.True(level.Label1.Visible)
        Assert.Contains("Gewonnen", level.Label1.Text)
        Assert.False(level.countdown.Enabled)
        Assert.False(Forms.frmhandbuch.Visible)
        Assert.True(Global.MissionDefusing.My.MySettings.Default.aivlvl2)
        ' Timer3's tick ends the level: the menu is shown again and the level form is disposed.
        Fire(level.Timer3, "OnTick")
        Assert.True(Forms.frmmenu.Visible)
        Assert.True(level.IsDisposed)
    End Sub

    <Theory>
    <InlineData("2")>
    <InlineData("5")>
    <InlineData("6")>
    <InlineData("7")>
    <InlineData("9")>
    Public Sub Loss_AWrongKeySetsTheBombOffThenShowsVerlorenAndTheMenu(key As String)
        Dim level = StartLevel()
        Press(level, key)
        AssertSetOff(level)
        ' Timer2, started by the set-off, is what puts up the VERLOREN text.
        Fire(level.Timer2, "OnTick")
        Assert.True(level.Label1.Visible)
        Assert.Contains("VERLOREN", level.Label1.Text)
        Fire(level.Timer3, "OnTick")
        Assert.True(Forms.frmmenu.Visible)
        Assert.True(level.IsDisposed)
    End Sub

    <Fact>
    Public Sub Loss_TheCountdownReachingZeroSetsTheBombOff()
        Dim level = StartLevel()
        ' 299 ticks bring the count from 300 down to 1 without a set-off. The 300th tick reaches 0
        ' and triggers it.
        For i = 1 To 299
            Fire(level.countdown, "OnTick")
        Next
        Assert.False(level.PictureBox6.Visible)
        Fire(level.countdown, "OnTick")
        Assert.Equal("0", level.Label2.Text)
        AssertSetOff(level)
        Assert.False(level.countdown.Enabled)
    End Sub

    <Fact>
    Public Sub PlayAgain_AfterAWinLevel1StartsAfresh()
        Dim won = WinLevel()
        Fire(won.Timer3, "OnTick")
        Forms.frmmenu.Level1Button.PerformClick()
        Forms.frmintro.StartButton.PerformClick()
        ' The won form was disposed by Timer3, so the default instance must hand out a new
        ' Level1Form with unlit indicators and a countdown back at 300.
        Dim level = Forms.Level1Form
        Assert.NotSame(won, level)
        Assert.True(level.Visible)
        Assert.False(Lime(level.PictureBox2) Or Lime(level.PictureBox4) Or Lime(level.PictureBox5))
        Fire(level.countdown, "OnTick")
        Assert.Equal("299", level.Label2.Text)
    End Sub

    <Theory>
    <InlineData("8")>
    <InlineData("41")>
    Public Sub NumPad_8Or1OutOfOrderSetsTheBombOff(keys As String)
        ' Pressing 8 or 1 before any 4 sets the bomb off at once.
        Dim level = StartLevel()
        Press(level, keys)
        AssertSetOff(level)
    End Sub

    <Theory>
    <InlineData("4813", False)>
    <InlineData("481", True)>
    <InlineData("3", True)>
    Public Sub Win_NeedsAllThreeIndicators(keys As String, pad As Boolean)
        ' Each case lacks one indicator: the pad for 4813, button 3 for 481, and the code for 3. A
        ' check tick must then leave the bomb idle and the countdown running.
        Dim level = StartLevel()
        Press(level, keys)
        If pad Then level.ComboBox1.SelectedItem = "A-W49"
        Fire(level.check, "OnTick")
        Assert.False(level.PictureBox6.Visible)
        Assert.True(level.countdown.Enabled)
    End Sub
End Class
