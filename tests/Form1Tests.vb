' The jobs of ../shared/JOBS.md, each through Form1 as the program creates and shows it, its timers
' driven by calling their Tick handlers. One class, so the forms never run side by side.
Public Class Form1Tests

    <Fact>
    Sub StartOpensRaceGameWithScoreZeroAndSpeedThree()
        ' Asserting that the entry point's declaring type is Form1 ties every test in this class
        ' to the form the program itself starts with.
        Assert.Same(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Using form = Shown()
            Assert.Equal("Race Game", form.Text)
            Assert.Equal("Score: 0", form.ScoreText.Text)
            Assert.NotNull(form.Car.Image)
            ' The road field holds eight PictureBoxes in order, so index i must be the control
            ' named PictureBox(i + 1).
            Dim road = CType(Field(form, "road"), PictureBox())
            For i = 0 To 7
                Assert.Same(form.Controls("PictureBox" & (i + 1)), road(i))
            Next
            ' Speed is read only after one road tick, so the value checked is the one that tick
            ' sets while the score is still 0.
            Tick(form, "RoadMover_Tick")
            Assert.Equal(3, Field(form, "Speed"))
            Assert.Equal("Speed: 3", form.SpeedText.Text)
        End Using
    End Sub

    <Fact>
    Sub RoadTickMovesEverySegmentDownAndWrapsOneAtTheFormsHeight()
        Using form = Shown()
            Dim road = CType(Field(form, "road"), PictureBox())
            ' Segment 0 sits 3 pixels above the form's height, so one step of 3 reaches Height and
            ' wraps it to minus its own height; segment 1 stops one pixel short, reaches Height -
            ' 1 and just moves.
            road(0).Top = form.Height - 3
            road(1).Top = form.Height - 4
            Dim tops = road.Select(Function(segment) segment.Top).ToArray()
            Tick(form, "RoadMover_Tick")
            Assert.Equal(-road(0).Height, road(0).Top)
            For i = 1 To 7
                Assert.Equal(tops(i) + 3, road(i).Top)
            Next
        End Using
    End Sub

    <Fact>
    Sub EnemiesMoveByTheirShareOfSpeedAndRespawnAboveTheTopInTheirBand()
        Using form = Shown()
            SetField(form, "Speed", 6)
            ' Each tuple holds a car, its tick handler, its step at Speed 6 (3, 6 and 4), and the
            ' range its Left may take after a respawn.
            Dim enemies = {(form.EnemyCar1, "Enemy1Mover_Tick", 3, 0, 50), (form.EnemyCar2, "Enemy2Mover_Tick", 6, 100, 150), (form.EnemyCar3, "Enemy3Mover_Tick", 4, 150, 190)}
            For Each enemy In enemies
                Dim car = enemy.Item1
                Dim top = car.Top
                Tick(form, enemy.Item2)
                Assert.Equal(top + enemy.Item3, car.Top)
                ' Putting the car one step above the form's height makes the next tick reach it,
                ' so that tick respawns the car above the visible top, between -(150 + Height) and
                ' -Height.
                car.Top = form.Height - enemy.Item3
                Tick(form, enemy.Item2)
                Assert.InRange(car.Top, -(150 + car.Height), -car.Height)
                Assert.InRange(car.Left, enemy.Item4, enemy.Item5)
            Next
        End Using
    End Sub

    <Fact>
    Sub ScoreCounterTickAddsOneAndShowsIt()
        Using form = Shown()
            Tick(form, "ScoreCounter_Tick")
            Tick(form, "ScoreCounter_Tick")
            Assert.Equal("Score: 2", form.ScoreText.Text)
        End Using
    End Sub

    <Fact>
    Sub SpeedFollowsTheScoreInsideItsBandsAndStaysAtTheBorders()
        Using form = Shown()
            ' Speed is reset to 7 before each pair: scores 15, 25 and 35 give 5, 10 and 20, while
            ' 10, 20, 30 and 40 leave 7 unchanged.
            For Each scoreAndSpeed In {(10, 7), (15, 5), (20, 7), (25, 10), (30, 7), (35, 20), (40, 7)}
                SetField(form, "Speed", 7)
                SetField(form, "score", scoreAndSpeed.Item1)
                Tick(form, "RoadMover_Tick")
                Assert.Equal(scoreAndSpeed.Item2, Field(form, "Speed"))
                Assert.Equal("Speed: " & scoreAndSpeed.Item2, form.SpeedText.Text)
            Next
        End Using
    End Sub

    <Fact>
    Sub RightArrowStartsRightMoverAndReleaseStopsBoth()
        ' With no prepare steps, xdotool sends a real key press and release, so the form's own
        ' KeyDown and KeyUp handling is checked, not just the timers.
        Assert.Equal({True, True}, HoldRight(New Form1(), Function() ""))
        Using form = Shown()
            ' One right tick moves the car from 90 to 95; at 188 it does not move, a left tick
            ' takes it to 183, and at 0 a left tick leaves it there.
            form.Car.Left = 90
            Tick(form, "RightMover_Tick")
            Assert.Equal(95, form.Car.Left)
            form.Car.Left = 188
            Tick(form, "RightMover_Tick")
            Assert.Equal(188, form.Car.Left)
            Tick(form, "LeftMover_Tick")
            Assert.Equal(183, form.Car.Left)
            form.Car.Left = 0
            Tick(form, "LeftMover_Tick")
            Assert.Equal(0, form.Car.Left)
        End Using
    End Sub

    <Fact>
    Sub CrashShowsGameOverAndStopsRoadEnemiesAndScore()
        Using form = Shown()
            ' Overlapping EnemyCar2 with the player's car lets the next road tick register the
            ' crash.
            form.EnemyCar2.Location = form.Car.Location
            Tick(form, "RoadMover_Tick")
            Assert.True(form.GOSign.Visible)
            Assert.True(form.Controls("RestartButton").Visible)
            Assert.All({form.RoadMover, form.Enemy1Mover, form.Enemy2Mover, form.Enemy3Mover, form.ScoreCounter}, Sub(timer) Assert.False(timer.Enabled))
        End Using
    End Sub

    <Fact>
    Sub RestartAfterACrashStartsANewGame()
        Using form = Shown()
            Tick(form, "ScoreCounter_Tick")
            SetField(form, "Speed", 10)
            ' The sign and the started RightMover are kept so that, after the click, the test can
            ' show the old sign was disposed and the mover was stopped.
            Dim oldSign = form.GOSign
            Dim oldRightMover = form.RightMover
            oldRightMover.Start()
            form.EnemyCar1.Location = form.Car.Location
            Tick(form, "RoadMover_Tick")
            ClickRestart(form)
            Assert.True(oldSign.IsDisposed)
            Assert.False(oldRightMover.Enabled)
            Assert.Equal("Score: 0", form.ScoreText.Text)
            Assert.Equal(0, Field(form, "score"))
            Assert.Equal(3, Field(form, "Speed"))
            Assert.False(form.GOSign.Visible)
            Assert.False(form.Controls("RestartButton").Visible)
            Assert.All({form.RoadMover, form.Enemy1Mover, form.Enemy2Mover, form.Enemy3Mover, form.ScoreCounter}, Sub(timer) Assert.True(timer.Enabled))
            ' A step of 3 shows that restart brought Speed back from 10 to 3.
            Dim top = form.PictureBox1.Top
            Tick(form, "RoadMover_Tick")
            Assert.Equal(top + 3, form.PictureBox1.Top)
        End Using
    End Sub

    <Fact>
    Sub RightArrowSteersAfterRestartClicked()
        ' The form is not shown here, because HoldRight runs it in Application.Run itself.
        Dim form As New Form1()
        Dim crashSign As Label = Nothing
        ' prepare runs once the form is shown. It crashes the game, keeps the crash sign, and
        ' returns xdotool steps that click 10 pixels inside the restart button before the arrow is
        ' held.
        Assert.Equal({True, True}, HoldRight(form, Function()
                                                       form.EnemyCar1.Location = form.Car.Location
                                                       Tick(form, "RoadMover_Tick")
                                                       crashSign = form.GOSign
                                                       Dim button = form.Controls("RestartButton").Bounds
                                                       Return $"mousemove --window %1 {button.X + 10} {button.Y + 10} click 1"
                                                   End Function))
        ' A new GOSign proves that the restart happened before the key press.
        Assert.NotSame(crashSign, form.GOSign)
    End Sub
End Class
