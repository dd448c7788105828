''' <summary>
''' The list files beside the executable, the dialogs that add to them and the select buttons that
''' read their entries.
''' </summary>
Public Class ListTests
    Inherits Harness

    <Fact>
    Public Sub Start_LoadsListFilesAndCreatesMissingOnesEmpty()
        ' Four of the five list files are written before the window opens; healtlist.txt was
        ' deleted by the harness constructor, so loading at start-up is expected to create it
        ' empty rather than fail.
        File.WriteAllText(Path.Combine(ListDir, "gunlist.txt"), "g1, 2, 0.5" & vbCrLf & "g2, 1, 0.1")
        File.WriteAllText(Path.Combine(ListDir, "attlist.txt"), "a1, 0.05")
        File.WriteAllText(Path.Combine(ListDir, "amplist.txt"), "p1, 0.5, 0.1")
        File.WriteAllText(Path.Combine(ListDir, "heallist.txt"), "h1, 0.2, 0.03, 10")
        Dim f = Open()
        Assert.Equal({"g1, 2, 0.5", "g2, 1, 0.1"}, Items(f.gunlist1))
        Assert.Equal({"g1, 2, 0.5", "g2, 1, 0.1"}, Items(f.gunlist2))
        Assert.Equal({"a1, 0.05"}, Items(f.attlist1))
        Assert.Equal({"a1, 0.05"}, Items(f.attlist2))
        Assert.Equal({"p1, 0.5, 0.1"}, Items(f.amplist1))
        Assert.Equal({"p1, 0.5, 0.1"}, Items(f.amplist2))
        Assert.Equal({"h1, 0.2, 0.03, 10"}, Items(f.healtool))
        Assert.Empty(f.healttool.Items)
        Assert.Equal("", File.ReadAllText(Path.Combine(ListDir, "healtlist.txt")))

        ' Closing disposes the default instance, so the next Open gets a new window that loads the
        ' files again and now finds the heal-over-time entry.
        File.WriteAllText(Path.Combine(ListDir, "healtlist.txt"), "t1, 0.1, 0.01")
        f.Close()
        Assert.Equal({"t1, 0.1, 0.01"}, Items(Open().healttool))
    End Sub

    <Fact>
    Public Sub AddGun_SavesToBothSetupsAndOneLineEachToTheFile()
        Dim f = Open()
        ' A dialog dismissed with Button2 adds nothing, which the expected lists below confirm by
        ' holding only the two saved guns.
        f.addgunl.PerformClick()
        Forms.addgun.nam.Text = "closed"
        Forms.addgun.Button2.PerformClick()
        For Each gun In {("g1", 2.5D, 0.25D), ("g2", 1D, 0.1D)}
            f.addgunl.PerformClick()
            With Forms.addgun
                .nam.Text = gun.Item1
                .weaammo.Value = gun.Item2
                .weapde.Value = gun.Item3
                .Button1.PerformClick()
                ' Saving closes and disposes the dialog, so the next click on addgunl gets a fresh
                ' default instance with empty fields.
                Assert.True(.IsDisposed)
            End With
        Next
        ' Each entry joins the name and the values with comma and space, as Decimal.ToString
        ' writes them: 2.5D gives 2.5 and 1D gives 1.
        Assert.Equal({"g1, 2.5, 0.25", "g2, 1, 0.1"}, Items(f.gunlist1))
        Assert.Equal({"g1, 2.5, 0.25", "g2, 1, 0.1"}, Items(f.gunlist2))
        ' The file holds one entry per line, with no blank first line that Lines would return as
        ' an empty element.
        Assert.Equal({"g1, 2.5, 0.25", "g2, 1, 0.1"}, Lines("gunlist.txt"))
    End Sub

    <Fact>
    Public Sub AddAmp_SavesToBothSetupsAndOneLineEachToTheFile()
        Dim f = Open()
        For Each amp In {("p1", 0.5D, 0.1D), ("p2", 1D, 0.2D)}
            f.addampl.PerformClick()
            With Forms.Addamp
                .nam.Text = amp.Item1
                .appammo.Value = amp.Item2
                .ampde.Value = amp.Item3
                .Button1.PerformClick()
            End With
        Next
        Assert.Equal({"p1, 0.5, 0.1", "p2, 1, 0.2"}, Items(f.amplist1))
        Assert.Equal({"p1, 0.5, 0.1", "p2, 1, 0.2"}, Items(f.amplist2))
        Assert.Equal({"p1, 0.5, 0.1", "p2, 1, 0.2"}, Lines("amplist.txt"))
    End Sub

    <Fact>
    Public Sub AddAtt_SavesToBothSetupsAndOneLineEachToTheFile()
        Dim f = Open()
        For Each att In {("a1", 0.05D), ("a2", 0.5D)}
            f.addattl.PerformClick()
            With Forms.Addatt
                .nam.Text = att.Item1
                .attde.Value = att.Item2
                .Button1.PerformClick()
            End With
        Next
        Assert.Equal({"a1, 0.05", "a2, 0.5"}, Items(f.attlist1))
        Assert.Equal({"a1, 0.05", "a2, 0.5"}, Items(f.attlist2))
        Assert.Equal({"a1, 0.05", "a2, 0.5"}, Lines("attlist.txt"))
    End Sub

    <Fact>
    Public Sub AddHealOverTime_SavesToItsListAndOneLineEachToTheFile()
        Dim f = Open()
        ' Only name, ammo and decay are set here, so these entries have three parts, unlike the
        ' four parts of the heal tool list.
        For Each tool In {("t1", 0.1D, 0.01D), ("t2", 0.2D, 0.02D)}
            f.ddthealbutton.PerformClick()
            With Forms.addtheal
                .nam.Text = tool.Item1
                .weaammo.Value = tool.Item2
                .weapde.Value = tool.Item3
                .Button1.PerformClick()
            End With
        Next
        Assert.Equal({"t1, 0.1, 0.01", "t2, 0.2, 0.02"}, Items(f.healttool))
        Assert.Equal({"t1, 0.1, 0.01", "t2, 0.2, 0.02"}, Lines("healtlist.txt"))
    End Sub

    <Fact>
    Public Sub SelectGun_AppliesEcoOrDamageAtTheEnhancerLevel()
        Dim f = Open()
        ' Pick adds the entry to the box itself, so no list file is needed for the select button
        ' to read it.
        Pick(f.gunlist1, "g, 2, 0.5", f.selgun1)
        Assert.Equal((2D, 0.5D), (Setupone.ammo_wea, Setupone.Weap_decay))
        f.setup1eco.Checked = True
        f.setup1ench.Value = 5
        f.selgun1.PerformClick()
        ' The expected values fit a 1% cut per enhancer level in eco mode: level 5 gives 2 × 0.95
        ' = 1.9 and 0.5 × 0.95 = 0.475.
        Assert.Equal((1.9D, 0.475D), (Setupone.ammo_wea, Setupone.Weap_decay))
        f.setup1damage.Checked = True
        f.selgun1.PerformClick()
        ' In damage mode they fit a 10% rise per level: 2 × 1.5 = 3 and 0.5 × 1.5 = 0.75; level 0
        ' then restores the listed values.
        Assert.Equal((3D, 0.75D), (Setupone.ammo_wea, Setupone.Weap_decay))
        f.setup1ench.Value = 0
        f.selgun1.PerformClick()
        Assert.Equal((2D, 0.5D), (Setupone.ammo_wea, Setupone.Weap_decay))

        Pick(f.gunlist2, "h, 4, 1", f.selgun2)
        Assert.Equal((4D, 1D), (Setuptwo.ammo_wea, Setuptwo.Weap_decay))
        f.set2eco.Checked = True
        f.setup2ench.Value = 10
        f.selgun2.PerformClick()
        ' Setup two follows the same rule at level 10: 4 × 0.9 = 3.6 in eco mode, then 4 × 2 = 8
        ' in damage mode.
        Assert.Equal((3.6D, 0.9D), (Setuptwo.ammo_wea, Setuptwo.Weap_decay))
        f.setup2dam.Checked = True
        f.selgun2.PerformClick()
        Assert.Equal((8D, 2D), (Setuptwo.ammo_wea, Setuptwo.Weap_decay))
    End Sub

    <Fact>
    Public Sub SelectAttAmpAndHealOverTime_SetTheirSetupValues()
        Dim f = Open()
        ' Every select button is pressed with nothing chosen, so the test fails if any of them
        ' throws on an empty selection.
        For Each nothingChosen In {f.selgun1, f.selgun2, f.selatt1, f.selatt2, f.selamp1, f.selamp2, f.Button3, f.Button4}
            nothingChosen.PerformClick()
        Next
        Pick(f.attlist1, "a1, 0.05", f.selatt1)
        Pick(f.attlist2, "a2, 0.5", f.selatt2)
        Pick(f.amplist1, "p1, 0.5, 0.1", f.selamp1)
        Pick(f.amplist2, "p2, 1, 0.2", f.selamp2)
        Pick(f.healttool, "t1, 0.3, 0.04", f.Button4)
        Assert.Equal((0.05D, 0.5D, 0.1D), (Setupone.Att_decay, Setupone.Ammo_amp, Setupone.Amp_decay))
        Assert.Equal((0.5D, 1D, 0.2D), (Setuptwo.Att_decay, Setuptwo.Ammo_amp, Setuptwo.Amp_decay))
        ' Button4 fills setup one's heal-over-time ammo and decay from the three-part entry.
        Assert.Equal((0.3D, 0.04D), (Setupone.Hammo_burnt, Setupone.Hitem_decayt))
    End Sub
End Class
