''' <summary>
''' Tests drive the ぬるぽ叩き form through the Play module's helpers. Each test shows a fresh form,
''' clicks grid buttons by name and reads back label texts: Label3 as the score, Label5 as the
''' countdown and Label8 as the record. ScoreTo reaches a given score by clicking unlocked buttons,
''' which also starts the countdown. PlayOut then runs that countdown out and answers the
''' end-of-game prompt, so a test must score before it calls PlayOut.
''' </summary>
Public Class GameTests
    ''' <summary>
    ''' Text of a grid button after the grid refills; it differs from the starting text by its
    ''' full-width brackets and space.
    ''' </summary>
    Const Open = "（´∀｀）ぬるぽ"
    ''' <summary>
    ''' Text of the buttons in the round reached at score 45, each of which takes three clicks to
    ''' lock.
    ''' </summary>
    Const Triple = " 　／■＼　  （´∀｀）"

    Private Function NewGame() As ぬるぽ叩き
        Dim game As New ぬるぽ叩き()
        ' The form is shown so that its controls exist and PerformClick on them takes effect.
        game.Show()
        Return game
    End Function

    Private Sub AssertGridReopened(game As Form)
        Assert.All(Grid, Sub(name) Assert.Equal(Open, TextOf(game, name)))
    End Sub

    <Fact>
    Public Sub StartOpensTheGameWindow()
        ' The built program is started as its own process and must still be running after five
        ' seconds, which shows it kept a window open; it is then killed so it does not outlive the
        ' test.
        Dim exe = GetType(ぬるぽ叩き).Assembly.Location
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim exited = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.False(exited, "the program ended instead of showing its window")
        End Using
        Using game = NewGame()
            Assert.Equal("ガッ殺！ ぬるぽ叩き！！", TextOf(game, "Label1"))
            Assert.Equal("200", TextOf(game, "Label5"))
            Assert.Equal("0", TextOf(game, "Label3"))
            Assert.Equal("人生のリセット", TextOf(game, "Button10"))
            Assert.All(Grid, Sub(name) Assert.Equal("(´∀｀)ぬるぽ", TextOf(game, name)))
            Assert.Equal("HI-SCORE", TextOf(game, "Label7"))
        End Using
    End Sub

    <Fact>
    Public Sub HitScoresLocksAndReopensAFullGrid()
        Using game = NewGame()
            Click(game, "Button1")
            Assert.Equal("1", TextOf(game, "Label3"))
            Assert.Equal("ガッ", TextOf(game, "Button1"))
            ' The other eight clicks take the score from 1 to 9, and the grid reopens only once
            ' all nine buttons are locked.
            Click(game, Grid.Skip(1).ToArray())
            Assert.Equal("9", TextOf(game, "Label3"))
            AssertGridReopened(game)
        End Using
    End Sub

    <Fact>
    Public Sub DaoRoundScoresOnButton5Until27()
        Using game = NewGame()
            ' At 18 only Button5 scores: Button1 adds nothing, and nine clicks on Button5 take the
            ' score from 18 to 27 before the grid reopens.
            ScoreTo(game, 18)
            Assert.Equal("（＾ω＾）だお", TextOf(game, "Button5"))
            Click(game, "Button1")
            Assert.Equal("18", TextOf(game, "Label3"))
            For n = 1 To 9
                Click(game, "Button5")
            Next
            Assert.Equal("27", TextOf(game, "Label3"))
            AssertGridReopened(game)
        End Using
    End Sub

    <Fact>
    Public Sub TripleHitRoundLocksEachOnItsThirdClick()
        Using game = NewGame()
            ' Each click scores a point until the third locks the button. After the two earlier
            ' clicks, the ten clicks here take 45 to 54, and only the fourth click on Button2 adds
            ' nothing.
            ScoreTo(game, 45)
            Assert.Equal({Triple, Triple, Triple}, {TextOf(game, "Button2"), TextOf(game, "Button7"), TextOf(game, "Button9")})
            Click(game, "Button2", "Button2")
            Assert.Equal(Triple, TextOf(game, "Button2"))
            Click(game, "Button2", "Button2", "Button7", "Button7", "Button7", "Button9", "Button9")
            Assert.Equal("ガッ", TextOf(game, "Button2"))
            Assert.Equal("53", TextOf(game, "Label3"))
            Click(game, "Button9")
            Assert.Equal("54", TextOf(game, "Label3"))
            AssertGridReopened(game)
        End Using
    End Sub

    <Fact>
    Public Sub CountdownStartsOnTheFirstClickAndTicksEvery100ms()
        Using game = NewGame()
            Assert.False(game.Timer1.Enabled)
            Click(game, "Button6")
            ' Messages are pumped for about a second so the timer can tick; the range from 185 to
            ' 199 allows between 1 and 15 ticks.
            Dim until = Now.AddSeconds(1)
            Do While Now < until
                Application.DoEvents()
            Loop
            Assert.InRange(CInt(TextOf(game, "Label5")), 185, 199)
        End Using
    End Sub

    <Fact>
    Public Sub GameEndPromptsRecordsAndResetsTheBoard()
        Using game = NewGame()
            ScoreTo(game, 5)
            ' The single prompt carries the score and its rank, and the record joins the score and
            ' the name. A later, higher score of 6 replaces it.
            Dim prompt = Assert.Single(PlayOut(game, "Taro"))
            Assert.Contains("5ガッ", prompt)
            Assert.Contains("負け犬", prompt)
            Assert.Equal("5ガッ   Name:Taro", TextOf(game, "Label8"))
            Assert.Equal("0", TextOf(game, "Label3"))
            Assert.Equal("200", TextOf(game, "Label5"))
            AssertGridReopened(game)
            ScoreTo(game, 6)
            PlayOut(game, "Jiro")
            Assert.Equal("6ガッ   Name:Jiro", TextOf(game, "Label8"))
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsTheGameButKeepsTheRecord()
        Using game = NewGame()
            ScoreTo(game, 2)
            PlayOut(game, "Taro")
            ScoreTo(game, 20)
            ' Reset clears the score, the countdown and the timer, yet the record stays at 2
            ' because no prompt ended this game.
            Click(game, "Button10")
            Assert.Equal("0", TextOf(game, "Label3"))
            Assert.Equal("200", TextOf(game, "Label5"))
            Assert.False(game.Timer1.Enabled)
            AssertGridReopened(game)
            Assert.Equal("2ガッ   Name:Taro", TextOf(game, "Label8"))
        End Using
    End Sub

    <Fact>
    Public Sub LockedButtonScoresNothingButStartsTheCountdown()
        Using game = NewGame()
            Click(game, "Button4")
            ' With the timer switched off, the second click on the locked Button4 turns it back on
            ' while leaving the score at 1.
            game.Timer1.Enabled = False
            Click(game, "Button4")
            Assert.Equal("1", TextOf(game, "Label3"))
            Assert.True(game.Timer1.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' The boundary scores 69 and 70, and 109 and 110, each fall into different rank bands.
    ''' </summary>
    <Theory>
    <InlineData(69, "負け犬")>
    <InlineData(70, "勝ち犬")>
    <InlineData(109, "神の")>
    <InlineData(110, "種族")>
    Public Sub RankBandsMeetAtTheirEdges(score As Integer, rank As String)
        Using game = NewGame()
            ScoreTo(game, score)
            Dim prompt = Assert.Single(PlayOut(game, "Taro"))
            Assert.Contains(score & "ガッ", prompt)
            Assert.Contains(rank, prompt)
        End Using
    End Sub

    <Fact>
    Public Sub CancelRecordsAnEmptyNameAndATieKeepsIt()
        Using game = NewGame()
            ScoreTo(game, 3)
            ' Nothing cancels the prompt, and the record still takes the score with an empty name;
            ' a tie of 3 later does not replace it.
            PlayOut(game, Nothing)
            Assert.Equal("3ガッ   Name:", TextOf(game, "Label8"))
            ScoreTo(game, 3)
            PlayOut(game, "Jiro")
            Assert.Equal("3ガッ   Name:", TextOf(game, "Label8"))
        End Using
    End Sub

    <Fact>
    Public Sub ResetDuringASpecialRoundLeavesNormalPlay()
        Using game = NewGame()
            ScoreTo(game, 18)
            ' After a reset, Button5 behaves as a normal button: it scores once and its second
            ' click adds nothing.
            Click(game, "Button10", "Button5", "Button5")
            Assert.Equal("1", TextOf(game, "Label3"))
            Assert.Equal("ガッ", TextOf(game, "Button5"))
            ScoreTo(game, 45)
            ' The two clicks made before the reset are not carried over, because one click after
            ' reaching 45 again leaves Button2 showing Triple.
            Click(game, "Button2", "Button2", "Button10")
            ScoreTo(game, 45)
            Click(game, "Button2")
            Assert.Equal(Triple, TextOf(game, "Button2"))
        End Using
    End Sub
End Class
