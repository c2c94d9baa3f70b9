''' <summary>One test for each job in ../shared/JOBS.md, each played through My.Application.</summary>
Public Class JobTests

    <Fact>
    Sub Start_ShowsTheMenuOnTheDefaultForm1()
        ' Run starts the program through My.Application on its own thread and runs these steps
        ' from a timer tick once the message loop is going; Menu() uses Single(), so it fails if
        ' the menu is missing or shown twice.
        Run(Sub()
                Assert.Same(Window, My.MyProject.Application.ApplicationContext.MainForm)
                Assert.True(Window.Visible)
                Menu()
            End Sub)
    End Sub

    <Fact>
    Sub About_OpensTheAboutBoxEachTime_OkClosesIt()
        Run(Sub()
                ' Two rounds check that the about box opens again after OK has closed it.
                For i = 1 To 2
                    ' Answer is armed before the click because PerformClick blocks while a modal
                    ' box is open; its timer ticks inside that modal loop, records the caption and
                    ' clicks OK.
                    Dim seen = Answer(Sub(d) CType(d, AboutBox1).OKButton.PerformClick())
                    Menu().Button3.PerformClick()
                    Assert.Equal({"RainBow Fish"}, seen)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub Exit_EndsTheProgramAndSavesSettings()
        Dim saved = False
        Run(Sub()
                Dim w = Window
                ' The handler is attached inside Run, but saved is checked only after Run has
                ' joined the program's thread, so saving during shutdown is counted too.
                AddHandler My.MySettings.Default.SettingsSaving, Sub() saved = True
                Menu().Button2.PerformClick()
                Assert.True(w.IsDisposed)
            End Sub)
        Assert.True(saved)
    End Sub

    <Fact>
    Sub StartAGame_ReplacesTheMenu_HungerDrainsFromFull_FeedWaits()
        Run(Sub()
                Dim g = StartGame()
                Assert.Empty(Window.Controls.OfType(Of latarmenu))
                Assert.Equal("1", g.Label3.Text)
                Assert.Equal(100, g.Parameterku1.ProgressBar1.Value)
                Assert.Equal(0, g.Expku1.ProgressBar1.Value)
                Assert.Single(g.Controls.OfType(Of hatiku))
                ' Hunger starts full at 100; Wait lets the timers tick for up to two seconds until
                ' it has fallen by three or more, with no click.
                Wait(Function() g.Parameterku1.ProgressBar1.Value <= 97)
                Assert.False(g.Button3.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub Feed_Adds40HungerAnd20Exp_FiveFeedsLevelUp()
        Run(Sub()
                Dim g = StartGame()
                For i = 1 To 5
                    ' Hunger is forced down to 10 so Feed becomes enabled on a later tick; 10 + 40
                    ' = 50 stays under the cap, so the exact +40 check holds.
                    g.Parameterku1.ProgressBar1.Value = 10
                    Wait(Function() g.Button3.Enabled)
                    Dim hunger = g.Parameterku1.ProgressBar1.Value
                    g.Button3.PerformClick()
                    Assert.Equal(hunger + 40, g.Parameterku1.ProgressBar1.Value)
                    ' Exp reads 20, 40, 60 and 80 after feeds one to four; the fifth reaches 100,
                    ' and the bar is expected back at 0 with the level raised.
                    Assert.Equal(If(i < 5, 20 * i, 0), g.Expku1.ProgressBar1.Value)
                Next
                Assert.Equal("2", g.Label3.Text)
                ' Two clicks before the next tick: the second stops at 100, and above 60 the button is disabled again.
                g.Parameterku1.ProgressBar1.Value = 60
                g.Button3.PerformClick()
                g.Button3.PerformClick()
                Assert.Equal(100, g.Parameterku1.ProgressBar1.Value)
                Wait(Function() Not g.Button3.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub LevelUp_DivisorOnOddLevels_FishAt2_4_6_FasterTimers()
        Run(Sub()
                Dim g = StartGame()
                ' Level, divisor, fish image, both timers' interval.
                For Each l In {({2, 1, 0, 50}), ({3, 2, 0, 33}), ({4, 2, 1, 25}), ({5, 4, 1, 20}), ({6, 4, 2, 17}), ({7, 6, 2, 14})}
                    ' Rows run in rising order, so each level is reached from the previous one in
                    ' the same game; the intervals in the table are 100 divided by the level,
                    ' rounded.
                    LevelTo(g, l(0))
                    Assert.Equal({l(1), l(2), l(3), l(3)}, {g.divisor, g.Ikanku1.index, g.Timer1.Interval, g.Parameterku1.Timer1.Interval})
                Next
            End Sub)
    End Sub

    <Fact>
    Sub Win_AtLevel8_YesGoesToTheMenu_NoCloses()
        Run(Sub()
                Dim g = StartGame()
                Dim stopped = False
                Dim seen = Answer(Sub(d)
                                      ' The reply runs while the win dialog is still open, so it
                                      ' records whether both timers had already stopped.
                                      stopped = Not g.Timer1.Enabled AndAlso Not g.Parameterku1.Timer1.Enabled
                                      d.DialogResult = DialogResult.Yes
                                  End Sub)
                LevelTo(g, 8)
                Assert.Equal({"CONGRATULATION"}, seen)
                Assert.True(stopped)
                ' w keeps this window, because the No answer below must dispose it.
                Dim w = Window
                g = StartGame()
                Answer(DialogResult.No)
                LevelTo(g, 8)
                Assert.True(w.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub HungerRunsOut_NoLoses_YesSpendsTheHeart_WithoutItLoses()
        Run(Sub()
                Dim g = StartGame()
                ' Replies are used in the order the dialogs appear: No to the continue prompt,
                ' then Yes to the game-over box.
                Dim seen = Answer(DialogResult.No, DialogResult.Yes)
                g.Parameterku1.ProgressBar1.Value = 1
                Wait(Function() seen.Count = 2)
                Assert.Equal({"CONTINUE?", "GAME OVER"}, seen)
                Menu()

                g = StartGame()
                seen = Answer(DialogResult.Yes, DialogResult.Yes)
                g.Parameterku1.ProgressBar1.Value = 1
                ' Only the continue prompt is answered: Yes spends the heart, and the wait ends
                ' once hunger is above 0 again.
                Wait(Function() seen.Count = 1 AndAlso g.Parameterku1.ProgressBar1.Value > 0)
                Assert.Empty(g.Controls.OfType(Of hatiku))
                ' The refill is expected between 30 and 40, leaving room for drain ticks before
                ' this check.
                Assert.InRange(g.Parameterku1.ProgressBar1.Value, 30, 40)
                ' Hunger falling below 35 with still one caption shows play goes on without
                ' another prompt.
                Wait(Function() g.Parameterku1.ProgressBar1.Value < 35)
                Assert.Single(seen)
                g.Parameterku1.ProgressBar1.Value = 1
                Wait(Function() seen.Count = 2)
                Assert.Equal({"CONTINUE?", "GAME OVER"}, seen)
                Menu()
            End Sub)
    End Sub

    <Fact>
    Sub Bonus_FallsGivesOneFeedWhenClicked_GoesPast800()
        Run(Sub()
                Dim g = StartGame()
                ' Timer1 drops a bonus 1 in 1000 ticks; these two stand in for that throw of the dice.
                Dim caught As New Bonus, missed As New Bonus With {.Top = 795}
                g.Controls.AddRange({caught, missed})
                g.Timer2.Start()
                ' caught starts at 0 and missed at 795; the wait ends once caught has fallen 20
                ' and missed has passed 800 and left the form.
                Wait(Function() caught.Top >= 20 AndAlso missed.Parent Is Nothing)
                Assert.InRange(missed.Top, 801, 810)
                caught.Button1.PerformClick()
                ' One clicked bonus gives the same 20 exp as one feed.
                Assert.Equal(20, g.Expku1.ProgressBar1.Value)
                Assert.True(caught.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub Minimise_MinimisesTheWindow()
        Run(Sub()
                StartGame().Button2.PerformClick()
                Wait(Function() Window.WindowState = FormWindowState.Minimized)
            End Sub)
    End Sub

    <Fact>
    Sub BackToMenu_PutsANewMenuInPlaceOfTheGame()
        Run(Sub()
                StartGame().Button1.PerformClick()
                Menu()
                ' Going back must remove the game as well as add the single new menu.
                Assert.Empty(Window.Controls.OfType(Of latarku))
            End Sub)
    End Sub
End Class
