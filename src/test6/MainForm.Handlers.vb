' Runs a timer-driven random-draw simulation in three phases, each built from a roll timer, a
' tally timer and a reset timer. The roll timer flickers a random number into a label. The tally
' timer freezes it, updates counters and checks for a 7, and the reset timer later restarts the
' pair. A 7 in the main phase picks one of three payout tiers and starts the St phase; ten St
' misses start the Ji phase; a Ji hit returns to St, and using up the Ji rolls returns to the main
' phase. All counters live in label Text, so phases share state only through those labels, and
' every tally ends with UpdateRates.
Namespace test6
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub RollTimer_Tick(sender As Object, e As EventArgs) Handles RollTimer.Tick

        Randomize()
        ' Int(n * Rnd()) yields a whole number from 0 to n-1 because Rnd is below 1, so the 99
        ' range loaded at startup gives 0..98 and a 7 comes up about once in 99 draws; RangeCombo
        ' must hold a number before the timers run.
        ResultLabel.Text = Int(CInt(RangeCombo.Text) * Rnd())
    End Sub

    Private Sub TallyTimer_Tick(sender As Object, e As EventArgs) Handles TallyTimer.Tick


        ' Val reads the leading number of BetCombo, one of 12..16 added at load.
        Dim bet As Integer = Val(BetCombo.Text)
        ' Counters are plain label text; with late binding each += 1 turns the text into a number,
        ' adds, and writes the result back.
        RollCount.Text += 1
        data1.Text -= bet
        data2.Text += 1
        data4.Text += 1
        ' Stopping both timers first freezes ResultLabel, so the 7 check below reads the value
        ' that was on screen.
        RollTimer.Enabled = False
        TallyTimer.Enabled = False

        If ResultLabel.Text = 7 Then
            ResultLabel.ForeColor = Color.Red
            ' data3 counts hits from all three phases and is the denominator for the tier
            ' percentages in UpdateRates.
            data3.Text += 1
            MainHitCount.Text += 1
            ' Hit-log labels k1..k60 and r1..r60 are found by name among the form's own controls.
            ' HitLogCount holds the number already logged, so the next free slot is that number plus
            ' one.
            Controls("k" & (HitLogCount.Text + 1)).Text = RollCount.Text
            Controls("k" & (HitLogCount.Text + 1)).ForeColor = Color.Red

            Randomize()

            ' A draw of 0..19 picks the tier: only 7 gives MAX (1 in 20), the twelve listed values
            ' give 6R (12 in 20), and the remaining seven values give 4R (7 in 20).
            Select Case Int(20 * Rnd())
                Case 7
                    atari2.Text = 10
                    ' atari3 is read later by the Ji phase, which ends after atari3 - 10 rolls, so
                    ' 100 here gives 90 Ji rolls.
                    atari3.Text = 100
                    data1.Text += 1000
                    MaxHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "MAX"

                Case 0, 1, 3, 5, 6, 9, 11, 13, 15, 16, 17, 19

                    atari2.Text = 6
                    atari3.Text = 50
                    data1.Text += 600
                    SixHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "6R"

                Case Else
                    atari2.Text = 4
                    atari3.Text = 25
                    data1.Text += 400
                    FourHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "4R"

            End Select

            ' A main-phase hit leaves the main timers off and hands control to the St phase.
            StRollTimer.Enabled = True
            StTallyTimer.Enabled = True
            HitLogCount.Text += 1
        Else
            ' On a miss the main timers restart only when ResetTimer ticks, keeping the result on
            ' screen for that interval.
            ResetTimer.Enabled = True
        End If

        UpdateRates()
    End Sub

    Private Sub ResetTimer_Tick(sender As Object, e As EventArgs) Handles ResetTimer.Tick
        ResultLabel.ForeColor = Color.Navy
        RollTimer.Enabled = True
        TallyTimer.Enabled = True
        ' ResetTimer turns itself off so it fires once per miss.
        ResetTimer.Enabled = False

    End Sub

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With BetCombo
            .Items.Add(12)
            .Items.Add(13)
            .Items.Add(14)
            .Items.Add(15)
            .Items.Add(16)
        End With
        With RangeCombo
            .Items.Add(99)
        End With


    End Sub

    Private Sub StRollTimer_Tick(sender As Object, e As EventArgs) Handles StRollTimer.Tick
        Randomize()
        ' St draws always use a range of 20 (0..19), so a 7 is a 1 in 20 chance whatever
        ' RangeCombo holds.
        stdeme.Text = Int(20 * Rnd())

    End Sub

    Private Sub StTallyTimer_Tick(sender As Object, e As EventArgs) Handles StTallyTimer.Tick
        StRollTimer.Enabled = False
        StTallyTimer.Enabled = False
        ' StRollCount counts St rolls since the phase began or since the last St hit.
        StRollCount.Text += 1
        data2.Text += 1
        data5.Text += 1

        If stdeme.Text = 7 Then
            stdeme.ForeColor = Color.Red
            data3.Text += 1
            StHitCount.Text += 1
            ' St hits mark the log slot with ST instead of a roll number.
            Controls("k" & (HitLogCount.Text + 1)).Text = "ST"

            Randomize()

            Select Case Int(20 * Rnd())
                Case 7
                    atari2.Text = 10
                    atari3.Text = 100
                    data1.Text += 1000
                    MaxHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "MAX"

                Case 0, 1, 3, 5, 6, 9, 11, 13, 15, 16, 17, 19
                    atari2.Text = 6
                    atari3.Text = 50
                    data1.Text += 600
                    SixHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "6R"

                Case Else
                    atari2.Text = 4
                    atari3.Text = 25
                    data1.Text += 400
                    FourHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "4R"

            End Select
            ' A St hit restarts the ten-roll St count and keeps the St phase running.
            StRollCount.Text = 0
            StResetTimer.Enabled = True
            HitLogCount.Text += 1
        ElseIf StRollCount.Text = 10 Then
            ' After ten St rolls without a 7, both phase counters are cleared and JiResetTimer
            ' starts the Ji phase.
            StRollCount.Text = 0
            stdeme.Text = ""
            JiRollCount.Text = 0
            JiResetTimer.Enabled = True
        Else
            StResetTimer.Enabled = True
        End If

        UpdateRates()
    End Sub

    Private Sub StResetTimer_Tick(sender As Object, e As EventArgs) Handles StResetTimer.Tick
        stdeme.ForeColor = Color.Navy
        StRollTimer.Enabled = True
        StTallyTimer.Enabled = True
        StResetTimer.Enabled = False
    End Sub

    Private Sub JiRollTimer_Tick(sender As Object, e As EventArgs) Handles JiRollTimer.Tick

        Randomize()
        ' Ji draws use the same RangeCombo range as the main phase.
        jideme.Text = Int(CInt(RangeCombo.Text) * Rnd())
    End Sub

    Private Sub JiTallyTimer_Tick(sender As Object, e As EventArgs) Handles JiTallyTimer.Tick


        JiRollTimer.Enabled = False
        JiTallyTimer.Enabled = False

        JiRollCount.Text += 1
        data2.Text += 1
        ' Ji rolls also add to data4, so UpdateRates folds them into the main 1/x rate together
        ' with JiHitCount.
        data4.Text += 1

        If jideme.Text = 7 Then
            jideme.ForeColor = Color.Red
            data3.Text += 1
            JiHitCount.Text += 1
            ' Ji hits mark the log slot with their own fixed tag.
            Controls("k" & (HitLogCount.Text + 1)).Text = "時短"

            Randomize()

            Select Case Int(20 * Rnd())
                Case 7
                    atari2.Text = 10
                    atari3.Text = 100
                    data1.Text += 1000
                    MaxHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "MAX"

                Case 0, 1, 3, 5, 6, 9, 11, 13, 15, 16, 17, 19

                    atari2.Text = 6
                    atari3.Text = 50
                    data1.Text += 600
                    SixHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "6R"

                Case Else
                    atari2.Text = 4
                    atari3.Text = 25
                    data1.Text += 400
                    FourHitCount.Text += 1
                    Controls("r" & (HitLogCount.Text + 1)).Text = "4R"

            End Select
            ' A Ji hit resumes the St phase rather than the main phase.
            StResetTimer.Enabled = True
            HitLogCount.Text += 1

        ElseIf JiRollCount.Text = Val(atari3.Text) - 10 Then

            ' Ji ends when JiRollCount reaches atari3 - 10, e.g. 15 rolls after a 4R (25) or 40
            ' after a 6R (50). The tier labels and all roll counters are then cleared, and
            ' ResetTimer restarts the main phase.
            atari2.Text = ""
            atari3.Text = ""

            JiRollCount.Text = 0
            StRollCount.Text = 0
            RollCount.Text = 0
            jideme.Text = ""
            ResetTimer.Enabled = True

        Else
            JiResetTimer.Enabled = True
        End If
        UpdateRates()
    End Sub

    Private Sub JiResetTimer_Tick(sender As Object, e As EventArgs) Handles JiResetTimer.Tick
        jideme.ForeColor = Color.Navy
        JiRollTimer.Enabled = True
        JiTallyTimer.Enabled = True
        JiResetTimer.Enabled = False

    End Sub

    Private Sub UpdateRates()
        ' data6 divides the rolls counted in data4 by main plus Ji hits and rounds, e.g. 300 rolls
        ' and 3 hits show 1/100.
        data6.Text = "1/" & Math.Round(Val(data4.Text) / (Val(MainHitCount.Text) + Val(JiHitCount.Text)))
        ' data7 is the same ratio for St rolls in data5 over St hits.
        data7.Text = "1/" & Math.Round(Val(data5.Text) / Val(StHitCount.Text))
        ' data8 through data10 give each tier's share of all hits in data3 to two decimals, e.g. 1
        ' MAX among 3 hits shows 33.33%.
        data8.Text = Math.Round(Val(MaxHitCount.Text) / Val(data3.Text) * 100, 2, MidpointRounding.AwayFromZero) & "%"
        data9.Text = Math.Round(Val(SixHitCount.Text) / Val(data3.Text) * 100, 2, MidpointRounding.AwayFromZero) & "%"
        data10.Text = Math.Round(Val(FourHitCount.Text) / Val(data3.Text) * 100, 2, MidpointRounding.AwayFromZero) & "%"

    End Sub


    Private Sub HitLogCount_TextChanged(sender As Object, e As EventArgs) Handles HitLogCount.TextChanged
        ' At 60 every log slot is filled, so all nine timers are stopped and no tally writes past
        ' the last slot.
        If HitLogCount.Text = 60 Then
            RollTimer.Enabled = False
            TallyTimer.Enabled = False
            ResetTimer.Enabled = False

            StRollTimer.Enabled = False
            StTallyTimer.Enabled = False
            StResetTimer.Enabled = False

            JiRollTimer.Enabled = False
            JiTallyTimer.Enabled = False
            JiResetTimer.Enabled = False

        End If

    End Sub

    Private Sub StartLabel_Click(sender As Object, e As EventArgs) Handles StartLabel.Click
        RollTimer.Enabled = True
        TallyTimer.Enabled = True
        ' Disabling StartLabel stops a second click from starting the main timers again during a
        ' run.
        StartLabel.Enabled = False


    End Sub
    Private Sub ReadMeLabel_Click(sender As Object, e As EventArgs) Handles ReadMeLabel.Click
        ' The file name is relative, so Notepad looks for it in the current working directory.
        System.Diagnostics.Process.Start("notepad.exe", "お読みくださいumi.txt")


    End Sub


    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        Dim objProcStartInf As New System.Diagnostics.ProcessStartInfo
        '開く相手のファイル、フォルダ、web
        objProcStartInf.FileName = "http://author-site.example "
        '起動するプロセスをシェル経由にするか
        objProcStartInf.UseShellExecute = True

        'リンクを”開いた色にする”MSDNにあった。
        LinkLabel2.LinkVisited = True

        'シェルにファイルやフォルダを開くように指示する
        System.Diagnostics.Process.Start(objProcStartInf)

    End Sub

End Class
End Namespace
