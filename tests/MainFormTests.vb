Imports System.IO
Imports System.Reflection
Imports test6

Public Class MainFormTests

    ' Control.OnClick, Timer.OnTick and LinkLabel.OnLinkClicked are protected: this raises the event
    ' as a click or a tick would.
    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        ' The NonPublic lookup on the runtime type also finds protected methods inherited from
        ' base classes, and Invoke runs the handlers at once on the calling thread.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Tick handlers run whether or not the timer is enabled, so tests step through the spin states
    ''' without waiting for intervals.
    ''' </summary>
    Private Shared Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Show raises Load, which fills the BetCombo items checked below.
    ''' </summary>
    Private Shared Function Shown() As MainForm
        Dim form As New MainForm()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' TallyTimer is ticked without RollTimer, so the forced 7 is judged as a hit while the round
    ''' it pays stays random.
    ''' </summary>
    Private Shared Sub NormalHit(form As MainForm)
        form.ResultLabel.Text = "7"
        Tick(form.TallyTimer)
    End Sub

    ''' <summary>
    ''' 3 never equals 7, so each tick is a miss that adds one to StRollCount; the tenth in a row
    ''' moves to time-saving.
    ''' </summary>
    Private Shared Sub StMisses(form As MainForm, count As Integer)
        For i = 1 To count
            form.stdeme.Text = "3"
            Tick(form.StTallyTimer)
        Next
    End Sub

    <Fact>
    Public Sub LoadOffersTheBetsAndNormalSpinsTakeTheChosenOne()
        Using form = Shown()
            Assert.Equal({12, 13, 14, 15, 16}, form.BetCombo.Items.Cast(Of Integer)())
            ' Index 3 selects 15, so one normal miss takes data1 from 0 to -15.
            form.BetCombo.SelectedIndex = 3
            Raise(form.StartLabel, "OnClick", EventArgs.Empty)
            Assert.True(form.RollTimer.Enabled And form.TallyTimer.Enabled)
            Assert.False(form.StartLabel.Enabled)

            Tick(form.RollTimer)
            Assert.InRange(CInt(form.ResultLabel.Text), 0, 98)
            ' The random draw is replaced with a miss so the branch taken is fixed.
            form.ResultLabel.Text = "3"
            Tick(form.TallyTimer)
            Assert.Equal("1", form.RollCount.Text)
            Assert.Equal("-15", form.data1.Text)
            Assert.False(form.RollTimer.Enabled Or form.TallyTimer.Enabled)
            Assert.True(form.ResetTimer.Enabled)

            ' A bet box emptied to type a new bet takes no bet, and the run goes on.
            form.BetCombo.Text = ""
            ' Val("") is 0, so this spin is counted but takes no bet.
            Tick(form.TallyTimer)
            Assert.Equal("-15", form.data1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NormalHitPaysItsRoundAndStartsSt()
        ' Per round: atari2, atari3, data1 after the default bet of 13, then data8..data10.
        Dim rounds As New Dictionary(Of String, String()) From {
            {"MAX", {"10", "100", "987", "100%", "0%", "0%"}},
            {"6R", {"6", "50", "587", "0%", "100%", "0%"}},
            {"4R", {"4", "25", "387", "0%", "0%", "100%"}}}
        Using form = Shown()
            NormalHit(form)
            Assert.Equal("1", form.data3.Text)
            Assert.Equal("1", form.MainHitCount.Text)
            Assert.Equal("1", form.Controls("k1").Text)
            ' The round is random, so the expected values are looked up by the name written to r1;
            ' with the default bet of 13, MAX gives 0 - 13 + 1000 = 987, and with one hit that
            ' round's share is 100%.
            Assert.Equal(rounds(form.Controls("r1").Text),
                         {form.atari2.Text, form.atari3.Text, form.data1.Text, form.data8.Text, form.data9.Text, form.data10.Text})
            Assert.True(form.StRollTimer.Enabled And form.StTallyTimer.Enabled)
            Assert.Equal("1", form.HitLogCount.Text)
            ' data4 is 1 and MainHitCount plus JiHitCount is 1, so the rate is 1/1.
            Assert.Equal("1/1", form.data6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StHitRestartsStAndTheTenthMissSwitchesToTimeSaving()
        Using form = Shown()
            NormalHit(form)
            StMisses(form, 1)
            form.stdeme.Text = "7"
            Tick(form.StTallyTimer)
            Assert.Equal("ST", form.Controls("k2").Text)
            Assert.Contains(form.Controls("r2").Text, {"MAX", "6R", "4R"})
            Assert.Equal("0", form.StRollCount.Text)
            Assert.True(form.StResetTimer.Enabled)
            ' One miss and one hit give data5 = 2 over StHitCount = 1.
            Assert.Equal("1/2", form.data7.Text)

            StMisses(form, 9)
            Assert.Equal("9", form.StRollCount.Text)
            Assert.False(form.JiResetTimer.Enabled)
            StMisses(form, 1)
            Assert.Equal("0", form.StRollCount.Text)
            Assert.Equal("0", form.JiRollCount.Text)
            Assert.True(form.JiResetTimer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TimeSavingHitGoesBackToStAndItsLastSpinReturnsToNormal()
        Using form = Shown()
            NormalHit(form)
            StMisses(form, 10)
            form.jideme.Text = "7"
            Tick(form.JiTallyTimer)
            Assert.Equal("時短", form.Controls("k2").Text)
            Assert.Equal("1", form.JiHitCount.Text)
            Assert.True(form.StResetTimer.Enabled)

            ' The time-saving hit left StRollCount at the 0 set on the switch, so ten more misses
            ' reach time-saving again and zero JiRollCount.
            StMisses(form, 10)
            ' The end bound is read once before the loop, which matters because the last tick
            ' clears atari3; a 6R round (atari3 50) takes 40 misses.
            For i = 1 To Val(form.atari3.Text) - 10
                Assert.False(form.ResetTimer.Enabled)
                form.jideme.Text = "3"
                Tick(form.JiTallyTimer)
            Next
            Assert.Equal({"", "", "0", "0", "0"},
                         {form.atari2.Text, form.atari3.Text, form.JiRollCount.Text, form.StRollCount.Text, form.RollCount.Text})
            Assert.True(form.ResetTimer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SixtiethHitStopsEveryTimer()
        Using form = Shown()
            Dim timers = {form.RollTimer, form.TallyTimer, form.ResetTimer, form.StRollTimer, form.StTallyTimer,
                          form.StResetTimer, form.JiRollTimer, form.JiTallyTimer, form.JiResetTimer}
            ' All nine timers start enabled, so the test shows the sixtieth hit turns each one
            ' off, including the ST timers the hit branch has just enabled.
            For Each timer In timers
                timer.Enabled = True
            Next
            ' Setting 59 raises TextChanged, but only 60 stops the timers; the hit writes k60 and
            ' r60, and then its increment reaches 60.
            form.HitLogCount.Text = "59"
            NormalHit(form)
            Assert.Equal("1", form.Controls("k60").Text)
            Assert.All(timers, Sub(timer) Assert.False(timer.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub ReadMeLabelOpensTheReadMeInNotepad()
        ' Needs stubs/ on PATH for notepad.exe.
        Environment.CurrentDirectory = Path.GetDirectoryName(GetType(MainForm).Assembly.Location)
        Using form = Shown()
            Raise(form.ReadMeLabel, "OnClick", EventArgs.Empty)
            Assert.True(File.Exists("お読みくださいumi.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub LinkIsMarkedVisitedWhenClicked()
        Using form = Shown()
            ' Mono hands no web address to a browser, so the start that follows throws here.
            Record.Exception(Sub() Raise(form.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel2.Links(0))))
            ' The handler sets LinkVisited before starting the process, so the flag holds even
            ' though the start threw.
            Assert.True(form.LinkLabel2.LinkVisited)
        End Using
    End Sub
End Class
