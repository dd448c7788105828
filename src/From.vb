' Tracks a hunting session's costs, loot and hit statistics by reading the game's chat log while
' the form runs. The start button launches two background threads. Filereader rereads the log
' every 100 ms, classifies new system lines, and adds to shared run totals and to two per-kill
' trackers, Killonec and Killtwoc. Updatebox1 copies those totals and derived ratios to the form
' every 2 seconds. Both threads write controls only through Invoke and block while the shared
' pause flag is set. Per-shot cost comes from Setupone or Setuptwo, whose fields the select
' buttons fill from comma-separated item lists loaded at form load.
Imports System.IO
Imports System.Security.Principal
Imports System.Threading


Public Class From


    Private Sub start_Click(sender As Object, e As EventArgs) Handles start.Click
        ' start.Text doubles as the state. "start" creates and launches the threads once, and
        ' after that the button only toggles between "pause" and "restart", which flip the pause
        ' flag without creating new threads.
        If start.Text = "start" Then
            readerthread = New Thread(AddressOf Filereader)
            updaterthread = New Thread(AddressOf Updatebox1)
            start.Text = "pause"
            Dim user As String
            If TypeOf (My.User.CurrentPrincipal) Is WindowsPrincipal Then
                Dim parts() As String = Split(My.User.Name, "\")
                user = parts(1)
            Else
                user = My.User.Name
            End If
            ' The log path depends only on the user folder. If the file is missing, opening it
            ' below throws before either thread is started.
            Filepath = ("C:\Users\" & user & "\Documents\Entropia Universe\chat.log")
            ' Start time is kept as UTC text in a fixed format, and Filereader parses it back with
            ' CDate on every pass to show elapsed time.
            time = DateTime.UtcNow.ToString("yyyy/MM/dd HH:mm:ss")
            Dim index As Integer = 0
            ' FileShare.ReadWrite lets the log be opened while the game still has it open for
            ' writing.
            Dim stream As FileStream = New FileStream(Filepath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim inread As StreamReader = New StreamReader(stream)

            ' Counts the lines already present in the log at the moment start is pressed.
            While Not inread.EndOfStream
                inread.ReadLine()
                index += 1
            End While
            inread.Close()

            File_index = index
            ' Both threads loop forever and stop only when aborted in From_Closing.
            updaterthread.Start()
            readerthread.Start()
        ElseIf start.Text = "pause" Then
            ' Both worker loops poll this flag and sleep in 3 second steps while it is set, so a
            ' restart can take up to 3 seconds to take effect.
            pause = True
            start.Text = "restart"
        ElseIf start.Text = "restart" Then
            start.Text = "pause"
            pause = False
        End If


    End Sub
    ''' <summary>
    ''' Runs on readerthread until aborted. Each pass rereads the session part of the log and
    ''' handles the new lines. It then decides whether to close a kill and write its row, updates
    ''' the elapsed time and sleeps 100 ms.
    ''' </summary>
    Private Sub Filereader()
        Dim linemar As Integer = 0
        Dim loot As Short = 0
        Dim word As String
        Dim lootwait As Boolean = False
        Dim stream As FileStream
        Dim inread As StreamReader
        Dim logline As String
        Dim countloops As Short = 0
        stream = New FileStream(Filepath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        Dim realdecay As Decimal
        Dim realammo As Decimal
        Dim realshotcost As Decimal
        ' Byte length of the log when the thread starts. Only text written after this offset is
        ' ever read, so earlier content of the log is ignored.
        Dim logstart As Long = stream.Length
        stream.Close()
        ' linemar is 0 here, so the line count restarts at zero relative to logstart.
        File_index = linemar
        ' Snapshot of the kill checkboxes, which selkill1_CheckedChanged keeps current while the
        ' thread runs.
        killone = selkill1.Checked
        killtwo = selkill2.Checked
        While True
            ' Shot cost is recomputed every pass, so a new selection takes effect mid-session. If
            ' both setups are checked, setup2 wins because it runs last. If neither is checked,
            ' the previous values stay, which are zero before any selection. Example: amp decay
            ' 0.1, weapon decay 0.2, attachment decay 0.05 and ammo 1.0 plus 0.5 give decay 0.35,
            ' ammo 1.5 and shot cost 1.85.
            If setup1.Checked = True Then
                realdecay = Setupone.Amp_decay + Setupone.Weap_decay + Setupone.Att_decay
                realammo = Setupone.ammo_wea + Setupone.Ammo_amp
                realshotcost = realdecay + realammo
            End If

            If setup2.Checked = True Then
                realdecay = Setuptwo.Amp_decay + Setuptwo.Weap_decay + Setuptwo.Att_decay
                realammo = Setuptwo.ammo_wea + Setuptwo.Ammo_amp
                realshotcost = realdecay + realammo
            End If

            If pause = True Then
                While pause = True
                    Thread.Sleep(3000)
                End While

            End If
            linemar = 0

            ' lootwait stays set while a loot burst may still be arriving. Each pass it stays set
            ' adds an extra 100 ms wait and bumps countloops. The kill summary at end1 is held back
            ' until two such passes have gone by, so every item line of one loot adds to the same
            ' kill.
            If lootwait = True Then
                countloops += 1
                Thread.Sleep(100)
            End If
            ' The log is opened fresh each pass so that text appended since the last pass is
            ' visible.
            stream = New FileStream(Filepath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            stream.Seek(logstart, SeekOrigin.Begin)
            inread = New StreamReader(stream)
            ' File_index counts lines read after byte offset logstart. Each pass reopens the log,
            ' seeks to logstart and skips that many lines, so every pass rereads all lines of the
            ' session before reaching new ones.
            While linemar <> File_index
                inread.ReadLine()
                linemar += 1
            End While

            ' With no new lines the parsing is skipped, but the flush and timer code at end1 still
            ' runs, which is how a waiting loot burst eventually gets closed.
            If inread.EndOfStream = True Then
                GoTo end1
            End If
            While Not inread.EndOfStream
                logline = inread.ReadLine()
                ' Counting each new line here makes the skip loop above step past it on the next
                ' pass.
                File_index += 1
                ' Only "[System] []" lines are parsed. Any such line clears lootwait, and only the
                ' loot branches set it again, so a hit or miss line ends the loot wait.
                If logline.Contains("[System] []") Then
                    lootwait = False
                    ' Loot amounts are the second-to-last space-separated word, so a line ending
                    ' "... 12.5 X" yields 12.5. Convert.ToDecimal parses with the current culture,
                    ' and a non-numeric word throws.
                    If logline.Contains("[System] [] You received ") Then
                        ' universal ammo
                        If logline.Contains("Universal Ammo") Then
                            Dim wordcount As Short = logline.Split(" ").Length()
                            word = logline.Split(" ")(wordcount - 2)
                            ' Universal ammo is divided by 101 before it is added, so a value of
                            ' 202 adds 2.
                            runammomu += Convert.ToDecimal(word) / 101
                            'shrap fix
                        ElseIf logline.Contains("Shrapnel") Then
                            ' Any loot item ends the shooting phase of the kill. kill_looted is
                            ' stamped only for the first item of a burst, because looting is set
                            ' to True below and stays so until the kill is flushed or an enhancer
                            ' line clears it.
                            If killone = True Then
                                Killonec.killing = False
                                If Killonec.looting = False Then
                                    Killonec.kill_looted = DateTime.UtcNow
                                End If
                            End If
                            If killtwo = True Then
                                Killtwoc.killing = False
                                If Killtwoc.looting = False Then
                                    Killtwoc.kill_looted = DateTime.UtcNow
                                End If
                            End If
                            lootwait = True
                            Dim wordcount As Short = logline.Split(" ").Length()
                            word = logline.Split(" ")(wordcount - 2)
                            Dim amount As Decimal = Convert.ToDecimal(word)
                            runshap += amount
                            If killone = True Then
                                Killonec.loot += amount
                                Killonec.looting = True
                            End If
                            If killtwo = True Then
                                Killtwoc.loot += amount
                                Killtwoc.looting = True
                            End If
                            ' loot records that a burst happened, and it becomes a single count in
                            ' loots when the burst is flushed.
                            loot = 1
                        Else
                            If killone = True Then
                                Killonec.killing = False
                            End If
                            If killtwo = True Then
                                Killtwoc.killing = False
                            End If
                            lootwait = True
                            Dim wordcount As Short = logline.Split(" ").Length()
                            word = logline.Split(" ")(wordcount - 2)
                            Dim amount As Decimal = Convert.ToDecimal(word)
                            runotherloot += amount
                            If killone = True Then
                                Killonec.loot += amount
                                Killonec.looting = True
                            End If
                            If killtwo = True Then
                                Killtwoc.loot += amount
                                Killtwoc.looting = True
                            End If
                            loot = 1
                        End If
                    ElseIf logline.Contains("The target") Then
                        If killone = True Then
                            If Killonec.killing = False Then
                                Killonec.killstart = DateTime.UtcNow
                                Killonec.killing = True
                                Killonec.hit_kill += 1
                                Killonec.killcostrun += realshotcost
                            End If
                        End If
                        If killtwo = True Then
                            If Killtwoc.killing = False Then
                                Killtwoc.killstart = DateTime.UtcNow
                                Killtwoc.killing = True
                                Killtwoc.hit_kill += 1
                                Killtwoc.killcostrun += realshotcost
                            End If
                        End If
                        runammo += realammo
                        rundecay += realdecay
                        evaded += 1
                        shotscount += 1
                    ElseIf logline.Contains("Critical hit - Additional damage! You inflicted") Then 'crit
                        If killone = True Then
                            If Killonec.killing = False Then
                                Killonec.killstart = DateTime.UtcNow
                            End If
                        End If
                        If killtwo = True Then
                            If Killtwoc.killing = False Then
                                Killtwoc.killstart = DateTime.UtcNow
                            End If
                        End If
                        runammo += realammo
                        rundecay += realdecay
                        crit += 1
                        shotscount += 1
                        Dim wordcount As Short = logline.Split(" ").Length()
                        ' Damage is the fourth word from the end, so a line ending "... 45.2 a b
                        ' c" yields 45.2.
                        word = logline.Split(" ")(wordcount - 4)
                        totaldamage += Convert.ToDecimal(word)
                        ' Every critical hit adds damage, a hit and one shot cost to the running
                        ' kill and marks it active. killstart above is stamped only on the first
                        ' shot of a kill.
                        If killone = True Then
                            Killonec.damage += Convert.ToDecimal(word)
                            Killonec.killing = True
                            Killonec.hit_kill += 1
                            Killonec.killcostrun += realshotcost
                        End If
                        If killtwo = True Then
                            Killtwoc.damage += Convert.ToDecimal(word)
                            Killtwoc.killing = True
                            Killtwoc.hit_kill += 1
                            Killtwoc.killcostrun += realshotcost
                        End If


                    ElseIf logline.Contains("You inflicted") Then
                        If killone = True Then
                            If Killonec.killing = False Then
                                Killonec.killstart = DateTime.UtcNow
                            End If
                        End If
                        If killtwo = True Then
                            If Killtwoc.killing = False Then
                                Killtwoc.killstart = DateTime.UtcNow
                            End If
                        End If

                        runammo += realammo
                        rundecay += realdecay
                        shotscount += 1
                        Dim wordcount As Short = logline.Split(" ").Length()
                        word = logline.Split(" ")(wordcount - 4)
                        totaldamage += Convert.ToDecimal(word)
                        If killone = True Then
                            Killonec.damage += Convert.ToDecimal(word)
                            Killonec.killing = True
                            Killonec.hit_kill += 1
                            Killonec.killcostrun += realshotcost
                        End If
                        If killtwo = True Then
                            Killtwoc.damage += Convert.ToDecimal(word)
                            Killtwoc.killing = True
                            Killtwoc.hit_kill += 1
                            Killtwoc.killcostrun += realshotcost
                        End If
                    ElseIf logline.Contains("[System] [] You missed") Then
                        runammo += realammo
                        rundecay += realdecay
                        miss += 1
                        shotscount += 1
                        If killone = True Then
                            Killonec.killing = True
                            Killonec.hit_kill += 1
                            Killonec.killcostrun += realshotcost
                        End If
                        If killtwo = True Then
                            Killtwoc.killing = True
                            Killtwoc.hit_kill += 1
                            Killtwoc.killcostrun += realshotcost
                        End If

                    Else
                        ' The heal amount is the second-to-last word. Only heals above
                        ' Setupone.lifestealmax are charged as a heal-tool use. With lifestealmax
                        ' 10, healing 12 adds Hammo_burn and Hitem_decay, while healing 10 adds
                        ' nothing. Heal costs always come from Setupone, whichever setup is
                        ' checked.
                        If logline.Contains("You healed yourself") Then
                            Dim wordcount As Short = logline.Split(" ").Length()
                            word = logline.Split(" ")(wordcount - 2)

                            If Convert.ToDecimal(word) > Setupone.lifestealmax Then
                                runhammo += Setupone.Hammo_burn
                                runhdecay += Setupone.Hitem_decay
                            End If
                        End If
                        If logline.Contains("Received Effect Over Time: Heal") Then
                            runhammo += Setupone.Hammo_burnt
                            runhdecay += Setupone.Hitem_decayt
                        End If
                        ' Each incoming attack line adds to mob_hits plus exactly one outcome
                        ' counter. Contains is case-sensitive. "The attack missed you" is tested
                        ' before the broader "You" and "the attack" test, so a miss is not counted
                        ' as an evade.
                        If logline.Contains("The attack missed you") Then
                            mob_hits += 1
                            mob_miss += 1
                        ElseIf logline.Contains("Damage deflected") Or logline.Contains("You took") Then
                            mob_hits += 1
                            mob_hit += 1
                        ElseIf logline.Contains("You") And logline.Contains("the attack") Then
                            mob_hits += 1
                            you_evade += 1
                        ElseIf logline.Contains("Your enhancer") Then
                            If killone = True Then
                                Killonec.killing = True
                                Killonec.looting = False
                            End If
                            If killtwo = True Then
                                Killtwoc.killing = True
                                Killtwoc.looting = False
                            End If
                            loot = 0
                        End If
                    End If
                End If

            End While

end1:
            inread.Close()
            ' countloops is reset only here. Once it passes 1 the wait ends, and the flush below
            ' runs on this same pass.
            If countloops > 1 Then
                lootwait = False
                countloops = 0
            End If

            If lootwait = False Then
                ' While a kill has hits, its hit count and cost so far are shown live on each
                ' pass.
                If killone = True AndAlso Killonec.hit_kill <> 0 Then


                    ' Invoke runs the assignment on the UI thread and blocks this worker thread
                    ' until it completes.
                    k1hits.Invoke(Sub()
                                      k1hits.Text = Killonec.hit_kill.ToString()
                                  End Sub)
                    If Killonec.hit_kill > 0 Then
                        k1cost.Invoke(Sub()
                                          k1cost.Text = Math.Round(Killonec.killcostrun, 2).ToString
                                      End Sub)
                    End If
                    ' A kill is closed on the first flush after its loot arrived. The row holds
                    ' hits, damage, loot/cost ratio, cost and loot. For example, loot 3.00 and
                    ' cost 2.50 give 1.2. A kill that cost nothing shows a ratio of 0.
                    If Killonec.looting = True And lootwait = False Then
                        Killonec.killing = False
                        Killonec.looting = False
                        RichTextBox1.Invoke(Sub()
                                                ' The row holds hits, damage, ratio, cost and loot,
                                                ' separated by commas. PadLeft only pads short text:
                                                ' 7 hits become "07" and damage 85 becomes "0085",
                                                ' while longer values are written in full.
                                                RichTextBox1.AppendText(Killonec.hit_kill.ToString.PadLeft(2, "0"c) & ",  " & Killonec.damage.ToString.PadLeft(4, "0"c) & ",  " & Math.Round(If(Killonec.killcostrun = 0, 0, Killonec.loot / Killonec.killcostrun), 2).ToString.PadLeft(2, "0"c) & ",    " & Math.Round(Killonec.killcostrun, 2).ToString.PadLeft(2, "0"c) & ",  " & Math.Round(Killonec.loot, 2).ToString.PadLeft(2, "0"c) & vbLf)
                                            End Sub)
                        k1hits.Invoke(Sub()
                                          k1hits.Text = ""
                                      End Sub)
                        ' Per-kill sums are reset for the next kill, while killstart and
                        ' kill_looted keep their values.
                        Killonec.hit_kill = 0
                        Killonec.loot = 0
                        Killonec.damage = 0
                        Killonec.killcostrun = 0
                        RichTextBox1.Invoke(Sub()
                                                RichTextBox1.ScrollToCaret
                                            End Sub)
                    End If
                End If

                ' Same flush for the second tracker. Its row is appended through five Invoke
                ' calls, damage is padded to five digits, and the row ends with an extra separator
                ' before the line feed.
                If killtwo = True AndAlso Killtwoc.hit_kill <> 0 Then

                    k2hits.Invoke(Sub()
                                      k2hits.Text = Killtwoc.hit_kill.ToString()
                                  End Sub)
                    If Killtwoc.hit_kill > 0 Then
                        k2cost.Invoke(Sub()
                                          k2cost.Text = Math.Round(Killtwoc.killcostrun, 2).ToString
                                      End Sub)
                    End If
                    If Killtwoc.looting = True And lootwait = False Then
                        Killtwoc.killing = False
                        Killtwoc.looting = False
                        RichTextBox1.Invoke(Sub()
                                                RichTextBox1.AppendText(Killtwoc.hit_kill.ToString.PadLeft(2, "0"c) & ",  ")
                                            End Sub)
                        RichTextBox1.Invoke(Sub()
                                                RichTextBox1.AppendText(Killtwoc.damage.ToString.PadLeft(5, "0"c) & ",  ")
                                            End Sub)
                        RichTextBox1.Invoke(Sub()
                                                RichTextBox1.AppendText(Math.Round(If(Killtwoc.killcostrun = 0, 0, Killtwoc.loot / Killtwoc.killcostrun), 2).ToString.PadLeft(2, "0"c) & ",    ")
                                            End Sub)
                        RichTextBox1.Invoke(Sub()
                                                RichTextBox1.AppendText(Math.Round(Killtwoc.killcostrun, 2).ToString.PadLeft(2, "0"c) & ",  ")
                                            End Sub)
                        RichTextBox1.Invoke(Sub()
                                                RichTextBox1.AppendText(Math.Round(Killtwoc.loot, 2).ToString.PadLeft(2, "0"c) & ",  " & vbLf)
                                            End Sub)

                        k2hits.Invoke(Sub()
                                          k2hits.Text = ""
                                      End Sub)
                        Killtwoc.hit_kill = 0
                        Killtwoc.loot = 0
                        Killtwoc.damage = 0
                        Killtwoc.killcostrun = 0

                        RichTextBox1.Invoke(Sub()
                                                RichTextBox1.ScrollToCaret
                                            End Sub)
                    End If
                End If
                ' loots counts loot bursts, not items, so three items in one burst add 1.
                If loot >= 1 And lootwait = False Then
                    loots += 1
                    loot = 0
                End If
            End If

            timepassed.Invoke(Sub()
                                  ' CDate parses the stored start text using the current culture,
                                  ' and the difference is shown as a TimeSpan in its default text
                                  ' form.
                                  timepassed.Text = DateTime.UtcNow.Subtract(CDate(time)).ToString()
                              End Sub)

            ' Pass interval. While lootwait is set, another 100 ms is added at the top of the
            ' pass.
            Thread.Sleep(100)
        End While
    End Sub
    Private Sub addgunl_Click(sender As Object, e As EventArgs) Handles addgunl.Click
        addgun.Show()
    End Sub


    ''' <summary>
    ''' Loads five item lists from text files beside the executable, one item per line. Gun,
    ''' attachment and amp items go into the lists of both setups, while each heal list fills a
    ''' single box. A missing file is created empty so that later loads find it.
    ''' </summary>
    Private Sub From_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim currentDir As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)
        Dim linemar As Integer = 0
        Dim listPath As String = Path.Combine(currentDir, "gunlist.txt")
        If File.Exists(listPath) Then
            Dim lines As String() = File.ReadAllLines(listPath)
            If lines.Length > 0 Then
                While linemar < lines.Length
                    gunlist1.Items.Add(lines(linemar))
                    gunlist2.Items.Add(lines(linemar))
                    linemar += 1
                End While
            End If
        Else
            File.Create(listPath).Close()
        End If
        listPath = Path.Combine(currentDir, "attlist.txt")
        If File.Exists(listPath) Then
            Dim lines As String() = File.ReadAllLines(listPath)
            linemar = 0
            If lines.Length > 0 Then
                While linemar < lines.Length
                    attlist1.Items.Add(lines(linemar))
                    attlist2.Items.Add(lines(linemar))
                    linemar += 1
                End While
            End If
        Else
            File.Create(listPath).Close()
        End If
        listPath = Path.Combine(currentDir, "amplist.txt")
        If File.Exists(listPath) Then
            Dim lines As String() = File.ReadAllLines(listPath)
            linemar = 0
            If lines.Length > 0 Then
                While linemar < lines.Length
                    amplist1.Items.Add(lines(linemar))
                    amplist2.Items.Add(lines(linemar))
                    linemar += 1
                End While
            End If
        Else
            File.Create(listPath).Close()
        End If

        listPath = Path.Combine(currentDir, "heallist.txt")
        If File.Exists(listPath) Then
            Dim lines As String() = File.ReadAllLines(listPath)
            linemar = 0
            If lines.Length > 0 Then
                While linemar < lines.Length
                    healtool.Items.Add(lines(linemar))
                    linemar += 1
                End While
            End If
        Else
            File.Create(listPath).Close()
        End If
        listPath = Path.Combine(currentDir, "healtlist.txt")
        If File.Exists(listPath) Then
            Dim lines As String() = File.ReadAllLines(listPath)
            linemar = 0
            If lines.Length > 0 Then
                While linemar < lines.Length
                    healttool.Items.Add(lines(linemar))
                    linemar += 1
                End While
            End If
        Else
            File.Create(listPath).Close()
        End If
    End Sub

    ''' <summary>
    ''' Gun list items are "name,ammo,decay". Eco lowers both by ench percent: ench 5 turns ammo 2.0
    ''' into 1.9. Damage raises both by ench tenths: ench 5 turns 2.0 into 3.0. With ench 0 or
    ''' neither option checked, the values are unchanged. With no item selected, select does nothing.
    ''' </summary>
    Private Sub Selgun1_Click(sender As Object, e As EventArgs) Handles selgun1.Click
        Dim item As String = gunlist1.SelectedItem
        If item Is Nothing Then Exit Sub
        Dim Parts() As String = item.Split(",")
        ' The string parts convert to Decimal implicitly, so a line with too few commas or a
        ' non-numeric field throws here. When both eco and damage are checked, both apply in
        ' order. With ench 5, ammo 2.0 becomes 1.9 and then 2.85.
        Dim ammoCostValue As Decimal = Parts(1)
        Dim Gundecay As Decimal = Parts(2)
        Dim Enhancements1 As Decimal = setup1ench.Value
        If setup1eco.Checked = True And Enhancements1 > 0 Then
            ammoCostValue = ammoCostValue * (1 - (Enhancements1 / 100))
            Gundecay = Gundecay * (1 - (Enhancements1 / 100))
        End If
        If setup1damage.Checked = True And Enhancements1 > 0 Then
            ammoCostValue = ammoCostValue * (1 + (Enhancements1 / 10))
            Gundecay = Gundecay * (1 + (Enhancements1 / 10))
        End If
        Setupone.ammo_wea = ammoCostValue
        Setupone.Weap_decay = Gundecay
    End Sub
    ''' <summary>
    ''' Same as Selgun1_Click but for setup 2, using its own enhancement, eco and damage controls.
    ''' </summary>
    Private Sub Selgun2_Click(sender As Object, e As EventArgs) Handles selgun2.Click
        Dim item As String = gunlist2.SelectedItem
        If item Is Nothing Then Exit Sub
        Dim Parts() As String = item.Split(",")
        Dim ammoCostValue As Decimal = Parts(1)
        Dim Gundecay As Decimal = Parts(2)
        Dim Enhancements2 As Decimal = setup2ench.Value
        If set2eco.Checked = True And Enhancements2 > 0 Then
            ammoCostValue = ammoCostValue * (1 - (Enhancements2 / 100))
            Gundecay = Gundecay * (1 - (Enhancements2 / 100))
        End If
        If setup2dam.Checked = True And Enhancements2 > 0 Then
            ammoCostValue = ammoCostValue * (1 + (Enhancements2 / 10))
            Gundecay = Gundecay * (1 + (Enhancements2 / 10))
        End If
        Setuptwo.ammo_wea = ammoCostValue
        Setuptwo.Weap_decay = Gundecay
    End Sub

    ''' <summary>
    ''' Attachment items are "name,decay", and only the decay feeds the shot cost.
    ''' </summary>
    Private Sub Selatt1_Click(sender As Object, e As EventArgs) Handles selatt1.Click
        Dim item As String = attlist1.SelectedItem
        If item Is Nothing Then Exit Sub
        Dim Parts() As String = item.Split(",")
        Dim Attdecay As Decimal = Parts(1)
        Setupone.Att_decay = Attdecay
    End Sub
    Private Sub Selatt2_Click(sender As Object, e As EventArgs) Handles selatt2.Click
        Dim item As String = attlist2.SelectedItem
        If item Is Nothing Then Exit Sub
        Dim Parts() As String = item.Split(",")
        Dim Attdecay As Decimal = Parts(1)
        Setuptwo.Att_decay = Attdecay
    End Sub

    ''' <summary>
    ''' Amp items are "name,ammo,decay", and both values add to the shot cost of setup 1.
    ''' </summary>
    Private Sub Selamp1_Click(sender As Object, e As EventArgs) Handles selamp1.Click
        Dim item As String = amplist1.SelectedItem
        If item Is Nothing Then Exit Sub
        Dim Parts() As String = item.Split(",")
        Dim Ammoamp As Decimal = Parts(1)
        Dim Ampdecay As Decimal = Parts(2)
        Setupone.Ammo_amp = Ammoamp
        Setupone.Amp_decay = Ampdecay
    End Sub
    Private Sub Selamp2_Click(sender As Object, e As EventArgs) Handles selamp2.Click
        Dim item As String = amplist2.SelectedItem
        If item Is Nothing Then Exit Sub
        Dim Parts() As String = item.Split(",")
        Dim Ammoamp As Decimal = Parts(1)
        Dim Ampdecay As Decimal = Parts(2)
        Setuptwo.Ammo_amp = Ammoamp
        Setuptwo.Amp_decay = Ampdecay
    End Sub
    ''' <summary>
    ''' Resets the offense counters and the loot count. The labels are zeroed at once, and
    ''' Updatebox1 rewrites them on its next tick from the reset fields.
    ''' </summary>
    Private Sub clearmob_Click(sender As Object, e As EventArgs) Handles clearmob.Click
        miss = 0
        crit = 0
        shotscount = 0
        totaldamage = 0
        evaded = 0
        loots = 0
        critnum.Text = "0"
        evades.Text = "0"
        shots.Text = "0"
        damage.Text = "0"
    End Sub
    ''' <summary>
    ''' clearroi_Click handles the same click and zeroes the same run totals. This handler also
    ''' clears the displayed cost and loot boxes.
    ''' </summary>
    Private Sub Clear_roi(sender As Object, e As EventArgs) Handles clearroi.Click
        runammo = 0
        rundecay = 0
        runhammo = 0
        runhdecay = 0
        runshap = 0
        runotherloot = 0
        runammomu = 0
        sharp.Text = "0"
        otherloot.Text = "0"
        unammomu.Text = "0"
        pl.Text = "0"
        lootbox.Text = "0"
        hammocost.Text = "0"
        hdecaycost.Text = "0"
        costtotal.Text = "0"
        ammocost.Text = "0"
        decay.Text = "0"
    End Sub

    ''' <summary>
    ''' The defense labels keep their text until Updatebox1's next tick. The rate boxes change again
    ''' only once mob_hits is above zero.
    ''' </summary>
    Private Sub cleardef_Click(sender As Object, e As EventArgs) Handles cleardef.Click
        mob_hits = 0
        mob_hit = 0
        mob_miss = 0
        you_evade = 0
    End Sub

    Private Sub addattl_Click(sender As Object, e As EventArgs) Handles addattl.Click
        Addatt.Show()
    End Sub

    Private Sub addampl_Click(sender As Object, e As EventArgs) Handles addampl.Click
        Addamp.Show()
    End Sub

    ''' <summary>
    ''' Both flags are read from their checkboxes, but only a change of selkill1 triggers this
    ''' handler.
    ''' </summary>
    Private Sub selkill1_CheckedChanged(sender As Object, e As EventArgs) Handles selkill1.CheckedChanged
        killone = selkill1.Checked
        killtwo = selkill2.Checked
    End Sub
    ''' <summary>
    ''' Aborts both worker threads and then waits 1 second before the form finishes closing.
    ''' </summary>
    Private Sub From_Closing(sender As Object, e As EventArgs) Handles Me.Closing
        If updaterthread IsNot Nothing Then
            updaterthread.Abort()
        End If
        If readerthread IsNot Nothing Then
            readerthread.Abort()
        End If
        Thread.Sleep(1000)
    End Sub
    ''' <summary>
    ''' Runs on updaterthread while Runing.update is True and pushes the shared totals to the form
    ''' every 2 seconds. Some ratios are written only when their guarding counts are above zero.
    ''' </summary>
    Public Sub Updatebox1()
        While Runing.update = True
            Thread.Sleep(2000)
            lootsnum.Invoke(Sub()
                                lootsnum.Text = loots.ToString()
                            End Sub)
            critnum.Invoke(Sub()
                               critnum.Text = crit.ToString()
                           End Sub)
            evades.Invoke(Sub()
                              evades.Text = evaded.ToString()
                          End Sub)
            shots.Invoke(Sub()
                             shots.Text = shotscount.ToString()
                         End Sub)
            damage.Invoke(Sub()
                              damage.Text = totaldamage.ToString()
                          End Sub)
            missnum.Invoke(Sub()
                               missnum.Text = miss.ToString()
                           End Sub)
            lootbox.Invoke(Sub()
                               lootbox.Value = runotherloot + runshap + runammomu
                           End Sub)
            costtotal.Invoke(Sub()
                                 costtotal.Value = rundecay + runammo + runhdecay + runhammo
                             End Sub)
            ammocost.Invoke(Sub()
                                ammocost.Value = runammo
                            End Sub)
            ' Defense rates are shares of all incoming attacks, so 5 evades out of 20 attacks give
            ' 0.25.
            If mob_hits > 0 Then

                mobevaavg.Invoke(Sub()
                                     mobevaavg.Value = you_evade / mob_hits
                                 End Sub)
                mobhitavg.Invoke(Sub()
                                     mobhitavg.Value = mob_hit / mob_hits
                                 End Sub)
                mobmissavg.Invoke(Sub()
                                      mobmissavg.Value = mob_miss / mob_hits
                                  End Sub)
            End If

            ' The return ratio is total loot over all costs, heal costs included, so loot 30 and
            ' cost 25 give 1.2.
            If loots > 0 And runammo > 0 Then
                plavg.Invoke(Sub()
                                 plavg.Value = (runotherloot + runshap + runammomu) / (rundecay + runammo + runhdecay + runhammo)
                             End Sub)
            End If
            decay.Invoke(Sub()
                             decay.Value = rundecay
                         End Sub)
            hammocost.Invoke(Sub()
                                 hammocost.Value = runhammo
                             End Sub)
            hdecaycost.Invoke(Sub()
                                  hdecaycost.Value = runhdecay
                              End Sub)
            sharp.Invoke(Sub()
                             sharp.Value = runshap
                         End Sub)
            otherloot.Invoke(Sub()
                                 otherloot.Value = runotherloot
                             End Sub)
            unammomu.Invoke(Sub()
                                unammomu.Value = runammomu
                            End Sub)

            mobhit.Invoke(Sub()
                              mobhit.Text = mob_hit.ToString()
                          End Sub)
            mobmiss.Invoke(Sub()
                               mobmiss.Text = mob_miss.ToString()
                           End Sub)
            evade.Invoke(Sub()
                             evade.Text = you_evade.ToString()
                         End Sub)

            ' Offense averages are written only once more than 1 point of damage has been
            ' recorded.
            If totaldamage > 1 Then
                lootsavg.Invoke(Sub()
                                    lootsavg.Text = Math.Round(shotscount / loots, 4).ToString()
                                End Sub)
                missavg.Invoke(Sub()
                                   missavg.Text = (Math.Round(miss / shotscount, 4)).ToString()
                               End Sub)
                critavg.Invoke(Sub()
                                   critavg.Text = (Math.Round(crit / shotscount, 4)).ToString()
                               End Sub)
                evadesavg.Invoke(Sub()
                                     evadesavg.Text = (Math.Round(evaded / shotscount, 4)).ToString()
                                 End Sub)
                damageavg.Invoke(Sub()
                                     ' Damage per unit of weapon cost. Healing costs are left out.
                                     ' With no weapon cost, after clear roi or with nothing
                                     ' selected, the box keeps its last value.
                                     damageavg.Value = If(runammo + rundecay = 0, damageavg.Value, Math.Round(totaldamage / (runammo + rundecay), 2))
                                 End Sub)
                shotsavg.Invoke(Sub()
                                    ' Share of shots that were plain hits. 100 shots with 10
                                    ' evaded, 15 missed and 5 crits give 70/100 = 0.7.
                                    shotsavg.Text = Math.Round(((shotscount - (evaded + miss + crit)) / shotscount), 4).ToString()
                                End Sub)

                pl.Invoke(Sub()
                              ' Loot minus all costs, heal costs included. The colour set below is
                              ' green at zero or above and red below zero.
                              pl.Value = (runshap + runotherloot + runammomu) - (rundecay + runammo + runhdecay + runhammo)
                          End Sub)

                If pl.Value >= 0 Then
                    pl.Invoke(Sub()
                                  pl.BackColor = Color.Green
                              End Sub)
                Else
                    pl.Invoke(Sub()
                                  pl.BackColor = Color.Red
                              End Sub)
                End If
            End If
            ' Same 3 second pause wait as in Filereader.
            If pause = True Then
                While pause = True
                    Thread.Sleep(3000)
                End While
            End If
        End While
    End Sub

    ''' <summary>
    ''' Heal tool items are "name,ammo,decay,lifestealmax". All three values go to Setupone, which
    ''' Filereader uses for every heal line.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim item As String = healtool.SelectedItem
        If item Is Nothing Then Exit Sub
        Dim Parts() As String = item.Split(",")
        Dim hammo As Decimal = Parts(1)
        Dim hdecay As Decimal = Parts(2)
        Dim lifestealamount As Decimal = Parts(3)
        Setupone.Hammo_burn = hammo
        Setupone.Hitem_decay = hdecay
        Setupone.lifestealmax = lifestealamount
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Addheal.Show()
    End Sub

    Private Sub ddthealbutton_Click(sender As Object, e As EventArgs) Handles ddthealbutton.Click
        addtheal.Show()
    End Sub

    Private Sub clearroi_Click(sender As Object, e As EventArgs) Handles clearroi.Click
        runammo = 0
        rundecay = 0
        runhammo = 0
        runhdecay = 0
        runshap = 0
        runotherloot = 0
        runammomu = 0
    End Sub

    ''' <summary>
    ''' Heal-over-time items are "name,ammo,decay", and each heal-over-time line in the log charges
    ''' these once.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim item As String = healttool.SelectedItem
        If item Is Nothing Then Exit Sub
        Dim Parts() As String = item.Split(",")
        Dim hammo As Decimal = Parts(1)
        Dim hdecay As Decimal = Parts(2)
        Setupone.Hammo_burnt = hammo
        Setupone.Hitem_decayt = hdecay
    End Sub

    Private Sub setup2_CheckedChanged(sender As Object, e As EventArgs) Handles setup2.CheckedChanged

    End Sub
End Class
