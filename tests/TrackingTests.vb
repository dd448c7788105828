''' <summary>
''' Following the chat log: the counters, the kill rows and the boxes, pause, the clear buttons and
''' closing.
''' </summary>
Public Class TrackingTests
    Inherits Harness

    ''' <summary>
    ''' The order matches the expected array in the first tracking test; pl appears twice, once for
    ''' its text and once for its back colour name.
    ''' </summary>
    Private Function Boxes() As String()
        Return {Main.shots.Text, Main.critnum.Text, Main.missnum.Text, Main.evades.Text, Main.damage.Text, Main.lootsnum.Text,
            Main.ammocost.Text, Main.decay.Text, Main.costtotal.Text, Main.sharp.Text, Main.otherloot.Text, Main.unammomu.Text,
            Main.lootbox.Text, Main.pl.Text, Main.pl.BackColor.Name, Main.mobhit.Text, Main.mobmiss.Text, Main.evade.Text}
    End Function

    <Fact>
    Public Sub Tracking_CountsNewSystemLinesAndWritesTheKillOneRow()
        Dim f = Open()
        Pick(f.gunlist1, "g, 2, 0.5", f.selgun1)
        ' StartTracking writes one line before starting, so only the lines below count; the
        ' earlier 99 points add neither a shot nor damage.
        StartTracking()
        ' Only [System] lines count: the [Globals] line's 77 points are ignored, so shots are 5
        ' and damage is 10 + 20 + 10 = 40.
        Chat("[System] [] You inflicted 10.0 points of damage",
             "[Globals] [] You inflicted 77.0 points of damage",
             "[System] [] Critical hit - Additional damage! You inflicted 20.0 points of damage",
             "[System] [] You missed",
             "[System] [] The target Evaded your attack",
             "[System] [] You inflicted 10.0 points of damage",
             "[System] [] The attack missed you",
             "[System] [] You took 5.0 points of damage",
             "[System] [] Damage deflected!",
             "[System] [] You Evaded the attack",
             "[System] [] You received Shrapnel x (3000) Value: 30.00 PED",
             "[System] [] You received Animal Hide x (10) Value: 5.00 PED",
             "[System] [] You received Universal Ammo x 2020 units")
        ' With ammo 2 and decay 0.5 per shot, 5 shots cost 10.00 + 2.50 = 12.50; loot of 30 + 5 +
        ' 20 = 55.00 leaves 42.50, shown in green.
        Shows({"5", "1", "1", "1", "40.0", "1", "10.00", "2.50", "12.50", "30.0000", "5.0000", "20.0000", "55.00", "42.50", "Green", "2", "1", "1"}, AddressOf Boxes)
        ' In the kill-one row, 3.5 is the loot of 35.00 divided by the cost of 10.0; the universal
        ' ammo is left out of the row's loot.
        Assert.Equal("04,  40.0,  3.5,    10.0,  35.00" & vbLf, f.RichTextBox1.Text)
        Assert.Equal(("", "10.0", ""), (f.k1hits.Text, f.k1cost.Text, f.k2cost.Text))
        ' Each pass of the reader closes the log again, so no handles pile up.
        Dim openHandles = Directory.GetFileSystemEntries("/proc/self/fd").Length
        ' A condition that never holds makes WaitUntil pump events for a full second while the
        ' reader keeps running.
        WaitUntil(Function() False, 1)
        ' Counting entries in /proc/self/fd works only on Linux; one extra descriptor is allowed
        ' for timing.
        Assert.InRange(Directory.GetFileSystemEntries("/proc/self/fd").Length, 0, openHandles + 1)
    End Sub

    <Fact>
    Public Sub Tracking_WritesKillsThatCostNothingWithARatioOfZeroAndKeepsUpdating()
        Dim f = Open()
        StartTracking()
        ' No gun is picked, so shots cost nothing and each row writes its ratio and cost as 00.
        Dim kill = {"[System] [] You inflicted 10.0 points of damage", "[System] [] You received Shrapnel x (3000) Value: 30.00 PED"}
        Chat(kill)
        WaitUntil(Function() Runing.loots = 1)
        ' Switching to kill two between the kills makes the second row take the kill-two format,
        ' with padded damage and a trailing separator.
        f.selkill2.Checked = True
        Chat(kill)
        WaitUntil(Function() Runing.loots = 2)
        Assert.Equal("01,  10.0,  00,    00,  30.00" & vbLf & "01,  010.0,  00,    00,  30.00,  " & vbLf, f.RichTextBox1.Text)
        ' The counters keep rising after a zero-cost kill: two shots, and 30.00 + 30.00 of loot
        ' against no cost.
        Shows({"2", "60.00"}, Function() {f.shots.Text, f.pl.Text})
    End Sub

    <Fact>
    Public Sub Tracking_WritesTheKillTwoRowAndShowsALossInRed()
        Dim f = Open()
        Pick(f.gunlist1, "g, 2, 0.5", f.selgun1)
        f.selkill2.Checked = True
        StartTracking()
        Chat("[System] [] You inflicted 10.0 points of damage",
             "[System] [] You inflicted 10.0 points of damage",
             "[System] [] You received Shrapnel x (100) Value: 1.00 PED")
        WaitUntil(Function() f.RichTextBox1.Text <> "" AndAlso f.pl.BackColor = Color.Red)
        ' Two shots at 2 + 0.5 cost 5.0, and loot of 1.00 gives a ratio of 1.00 / 5.0 = 0.2.
        Assert.Equal("02,  020.0,  0.2,    5.0,  1.00,  " & vbLf, f.RichTextBox1.Text)
        Assert.Equal(("", "5.0", ""), (f.k2hits.Text, f.k2cost.Text, f.k1cost.Text))
        ' The profit is 1.00 − 5.00 = −4, which turns the box red, where the gain in the first
        ' test showed green.
        Assert.Equal(-4D, f.pl.Value)
    End Sub

    <Fact>
    Public Sub Tracking_ChargesEachShotWithTheCheckedSetupsAmmo()
        Dim f = Open()
        Pick(f.gunlist1, "a, 1, 0.1", f.selgun1)
        Pick(f.gunlist2, "b, 2, 0.5", f.selgun2)
        ' Setup two is checked, so each shot is charged 2 + 0.5 rather than setup one's 1 + 0.1:
        ' five shots cost 10.00 and 2.50.
        f.setup2.Checked = True
        StartTracking()
        Chat("[System] [] You inflicted 10.0 points of damage", "[System] [] Critical hit - Additional damage! You inflicted 20.0 points of damage",
             "[System] [] You missed", "[System] [] The target Evaded your attack", "[System] [] You inflicted 10.0 points of damage")
        Shows({"5", "10.00", "2.50", "12.50"}, Function() {f.shots.Text, f.ammocost.Text, f.decay.Text, f.costtotal.Text})
    End Sub

    <Fact>
    Public Sub Heals_ChargeTheHealToolAboveItsLifestealMaximumAndTheOverTimeToolAlways()
        Dim f = Open()
        For Each tool In {("h1", 0.2D, 0.03D, 10D), ("h2", 1D, 0.1D, 50D)}
            f.Button1.PerformClick()
            With Forms.Addheal
                .nam.Text = tool.Item1
                .weaammo.Value = tool.Item2
                .weapde.Value = tool.Item3
                .lifesteal.Value = tool.Item4
                .Button1.PerformClick()
            End With
        Next
        Assert.Equal({"h1, 0.2, 0.03, 10", "h2, 1, 0.1, 50"}, Items(f.healtool))
        Assert.Equal({"h1, 0.2, 0.03, 10", "h2, 1, 0.1, 50"}, Lines("heallist.txt"))
        ' Index 0 selects h1, with ammo 0.2, decay 0.03 and a lifesteal maximum of 10.
        f.healtool.SelectedIndex = 0
        f.Button3.PerformClick()
        Pick(f.healttool, "t1, 0.1, 0.01", f.Button4)
        StartTracking()
        Chat("[System] [] You healed yourself 12.0 points", "[System] [] You healed yourself 10.0 points",
             "[System] [] Received Effect Over Time: Heal")
        ' Only the 12-point heal exceeds 10, so h1 is charged once at 0.2 and 0.03; the over-time
        ' effect adds t1's 0.1 and 0.01, giving 0.3, 0.04 and 0.34.
        Shows({"0.3000", "0.04000", "0.34"}, Function() {f.hammocost.Text, f.hdecaycost.Text, f.costtotal.Text})
    End Sub

    <Fact>
    Public Sub PauseAndRestart_CountLinesWrittenWhilePausedAfterTheRestart()
        Dim f = Open()
        StartTracking()
        ' Pressing start again while tracking pauses and relabels the button restart.
        f.start.PerformClick()
        Assert.Equal("restart", f.start.Text)
        WaitUntil(Function() False, 1)
        Chat("[System] [] You missed", "[System] [] You missed")
        ' The second wait gives the reader time to pass over the paused lines, so a zero count
        ' shows that pausing holds them back.
        WaitUntil(Function() False, 1)
        Assert.Equal(0UL, Runing.shotscount)
        f.start.PerformClick()
        Assert.Equal("pause", f.start.Text)
        ' After the restart, the two misses written during the pause are counted.
        Shows({"2", "2"}, Function() {f.shots.Text, f.missnum.Text})
    End Sub

    <Fact>
    Public Sub ClearStat_ZeroesTheShotCounters()
        Dim f = Open()
        Runing.miss = 1 : Runing.crit = 2 : Runing.shotscount = 3 : Runing.totaldamage = 4 : Runing.evaded = 5 : Runing.loots = 6
        f.shots.Text = "3"
        f.clearmob.PerformClick()
        Assert.Equal({0D, 0D, 0D, 0D, 0D, 0D}, {Runing.miss, Runing.crit, Runing.shotscount, Runing.totaldamage, Runing.evaded, Runing.loots})
        Assert.Equal("0", f.shots.Text)
    End Sub

    <Fact>
    Public Sub ClearRoi_ZeroesCostsAndLoot()
        Dim f = Open()
        Runing.runammo = 1 : Runing.rundecay = 2 : Runing.runhammo = 3 : Runing.runhdecay = 4 : Runing.runshap = 5 : Runing.runotherloot = 6 : Runing.runammomu = 7
        f.pl.Value = 8
        f.clearroi.PerformClick()
        Assert.Equal({0D, 0D, 0D, 0D, 0D, 0D, 0D}, {Runing.runammo, Runing.rundecay, Runing.runhammo, Runing.runhdecay, Runing.runshap, Runing.runotherloot, Runing.runammomu})
        Assert.Equal(0D, f.pl.Value)
    End Sub

    <Fact>
    Public Sub ClearDef_ZeroesTheAttacksOnYou()
        Dim f = Open()
        Runing.mob_hits = 1 : Runing.mob_hit = 2 : Runing.mob_miss = 3 : Runing.you_evade = 4
        f.cleardef.PerformClick()
        Assert.Equal({0UI, 0UI, 0UI, 0UI}, {Runing.mob_hits, Runing.mob_hit, Runing.mob_miss, Runing.you_evade})
    End Sub

    <Fact>
    Public Sub Closing_EndsBothThreads()
        Open()
        StartTracking()
        Main.Close()
        ' Join with a timeout returns False if the thread is still running after five seconds, so
        ' both threads must end when the window closes.
        Assert.True(Runing.readerthread.Join(5000))
        Assert.True(Runing.updaterthread.Join(5000))
    End Sub
End Class
