''' <summary>
''' Tests the game form in this process: every test opens it through NewGame, drives it with the
''' Play helpers Click, StartLevel and AnswerRight, and pumps messages with PumpUntil until the
''' expected state appears. Where a phase waits on a timer, the test first shortens that timer's
''' Interval so the phase ends well inside PumpUntil's limit. Tests run one at a time because Play
''' turns off xUnit parallelization. Dispose runs after each test and pumps pending messages once.
''' </summary>
Public Class GameTests
    Implements IDisposable

    ''' <summary>Lets the closed form leave the display, where it would hide the started program.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Level1FillsTheSlotsShowsThreeThenAsksForTheBlinkingOne()
        Using game = NewGame()
            Click(game, "level1")
            ' Each p control's Tag names an a control, and the two must share the very same image
            ' object; for example, Tag "5" on p3 ties it to a5. Assert.Same compares references,
            ' so an equal copy of the image would fail.
            For i As Integer = 1 To 12
                Dim slot As PictureBox = CType(game.Controls("p" & i), PictureBox)
                Dim portrait As Control = game.Controls("a" & CStr(slot.Tag))
                Assert.Same(portrait.BackgroundImage, slot.BackgroundImage)
            Next
            Assert.Equal("1", game.TextBox1.Text)
            Assert.Equal(3, HiddenSlots(game))
            ' TextBox2 holds the target number, whose m control must be hidden. TextBox3 holds the
            ' Tag of that p control, which AnswerRight later matches against the n buttons.
            Dim target As Integer = CInt(game.TextBox2.Text)
            Assert.False(game.Controls("m" & target).Visible)
            Assert.Equal(CStr(game.Controls("p" & target).Tag), game.TextBox3.Text)
            Assert.Equal("表示してるメンバーを覚えてください", game.erabu.Text)
            Assert.False(game.level1.Enabled)

            ' Without the shorter interval, the wait for ten could outlast PumpUntil's 20-second
            ' default.
            game.hyot.Interval = 10
            PumpUntil(Function() game.ten.Enabled)
            Assert.True(Enumerable.Range(1, 67).All(Function(i) game.Controls("n" & i).Visible))
            Assert.Equal("このメンバーを当ててください！", game.erabu.Text)
            Assert.False(game.Controls("p" & target).Visible)
            Dim blink As Control = game.Controls("m" & target)
            ' Records the current visibility and waits for it to change, so a control that never
            ' toggles fails with "timed out".
            Dim shown As Boolean = blink.Visible
            PumpUntil(Function() blink.Visible <> shown)
        End Using
    End Sub

    <Fact>
    Public Sub TheOtherHiddenSlotsAreDrawnToo()
        Using game = NewGame()
            ' The target number is always hidden, so only rounds whose target is not 1 count. Ten
            ' rounds give m1 several chances to stay visible.
            Dim slot1AlwaysHidden As Boolean = True
            For round As Integer = 1 To 10
                ' Re-enabled here because the click leaves level1 disabled, as the first test
                ' asserts.
                game.level1.Enabled = True
                Click(game, "level1")
                If game.TextBox2.Text <> "1" AndAlso game.m1.Visible Then slot1AlwaysHidden = False
                For i As Integer = 1 To 12
                    ' Makes all twelve visible again so the next round does not see what this one
                    ' hid.
                    game.Controls("m" & i).Visible = True
                Next
            Next
            Assert.False(slot1AlwaysHidden)
        End Using
    End Sub

    <Fact>
    Public Sub RightAnswerOpensTheNextLevel()
        Using game = NewGame()
            StartLevel(game, 1)
            AnswerRight(game)
            Assert.True(game.seikait.Enabled)
            Assert.False(game.ret1.Enabled)
            Assert.False(game.level1.Visible)
            Assert.True(game.level2.Enabled)
            Assert.False(game.ten.Enabled)
            Assert.False(game.erabu.Visible)
            Assert.Equal(0, HiddenSlots(game))
            Assert.True(Enumerable.Range(1, 67).All(Function(i) Not game.Controls("n" & i).Visible))
        End Using
    End Sub

    <Fact>
    Public Sub WrongAnswerGoesBackToLevel1AndLeavesTheLevels()
        Using game = NewGame()
            StartLevel(game, 1)
            Click(game, If(game.TextBox3.Text = "1", "n2", "n1"))
            Assert.True(game.ret1.Enabled)
            game.ret1.Enabled = False
            Assert.True(game.hazuret.Enabled)
            Assert.False(game.seikait.Enabled)
            Assert.True(game.level1.Visible)
            Assert.False(game.level2.Enabled)
            Assert.Equal(0, HiddenSlots(game))
        End Using
    End Sub

    <Fact>
    Public Sub ClearingLevelMaxPlaysTheEnding()
        Using game = NewGame()
            ' Levels 1 to 5 are expected to hide 3, 5, 7, 9 and 12. StartLevel counts right after
            ' the click, before the memorize phase ends.
            Dim hidden() As Integer = {3, 5, 7, 9, 12}
            For level As Integer = 1 To 5
                Assert.Equal(hidden(level - 1), StartLevel(game, level))
                AnswerRight(game)
            Next
            Assert.False(game.level5.Visible)
            Assert.True(game.endt1.Enabled)

            ' All four ending timers are shortened so the ending reaches endp within the wait.
            For Each timer In {game.endt1, game.endt2, game.endt3, game.endt4}
                timer.Interval = 10
            Next
            PumpUntil(Function() game.endp.Visible)
            ' The Text of m1 to m12, joined in order, must form this string.
            Assert.Equal("AKB48完全制覇おめでと", String.Concat(Enumerable.Range(1, 12).Select(Function(i) game.Controls("m" & i).Text)))
            Assert.False(game.endt1.Enabled)
            Assert.False(game.m1.Visible)
            Assert.False(game.p1.Visible)
            Assert.Contains(game.muna.Text, {"♫チャンスの順番♪", "♫ヘビーローテーション♪", "♫スカートひらり♪", "♫ポニーテールとシュシュ♪", "♫次のSeason♪", "♫重力シンパシー♪", "♫フライングゲット♪"})
            Assert.True(game.muna.Visible)
            ' Waits for mes to match c1 and then c2, and checks endp's image after each. This
            ' shows that the ending steps through in order.
            PumpUntil(Function() game.mes.Text = game.c1.Text)
            Assert.Same(game.a1.BackgroundImage, game.endp.BackgroundImage)
            PumpUntil(Function() game.mes.Text = game.c2.Text)
            Assert.Same(game.a2.BackgroundImage, game.endp.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub TheLevelPlayedIsTheOneWhoseButtonHasFocus()
        Using game = NewGame()
            ' Level 3 has focus while level1 is the button clicked. The expected level 3 with 7
            ' hidden shows that the focused button decides the level.
            game.level3.Enabled = True
            Assert.True(game.level3.Focus())
            game.level1.PerformClick()
            Assert.Equal("3", game.TextBox1.Text)
            Assert.Equal(7, HiddenSlots(game))
            Assert.False(game.level3.Enabled)
            Assert.True(game.level1.Enabled)
        End Using
    End Sub
End Class
