Imports DwarfFortressInst

''' <summary>
''' Each test shows its own GameRace form and steps it by raising timer Tick and key handlers
''' directly, so no real timers or keyboard input are involved, then checks positions, timer states
''' and the speed and score labels.
''' </summary>
Public Class GameRaceTests

    <Fact>
    Sub Driving()
        Using race As New GameRace()
            race.Show()
            Dim stripeTop As Integer = race.PictureBox3.Top
            Tick(race.GameRoad)
            Assert.Equal(stripeTop + 3, race.PictureBox3.Top)
            Assert.Equal("Speed 3", race.speed_txt.Text)

            Dim x As Integer = race.Car1.Left
            Raise(race, "OnKeyDown", New KeyEventArgs(Keys.Right))
            Tick(race.Right_mover)
            Assert.Equal(x + 5, race.Car1.Left)
            Raise(race, "OnKeyUp", New KeyEventArgs(Keys.Right))
            Assert.False(race.Right_mover.Enabled)
            Raise(race, "OnKeyDown", New KeyEventArgs(Keys.Left))
            Tick(race.Left_mover)
            Assert.Equal(x, race.Car1.Left)
            Raise(race, "OnKeyUp", New KeyEventArgs(Keys.Left))
            Assert.False(race.Left_mover.Enabled)

            PassEnemies(race, 1)
            Assert.Equal("Score 1", race.score_txt.Text)
            ' A passed enemy is expected to reappear above the window, with its bottom between
            ' -150 and 0 and its left between 100 and 170.
            Assert.InRange(race.carenemy2.Bottom, -150, 0)
            Assert.InRange(race.carenemy2.Left, 100, 170)
        End Using
    End Sub

    <Fact>
    Sub CrashAndReplay()
        Using race As New GameRace()
            race.Show()
            PassEnemies(race, 11)
            ' Putting enemy 1 on the player's car forces an overlap, so the next road tick should
            ' end the game, while the 11 passes raise the speed to 4.
            race.carenemy1.Location = race.Car1.Location
            Tick(race.GameRoad)
            Assert.Equal("Speed 4", race.speed_txt.Text)
            Assert.True(race.End_game.Visible)
            Assert.False(race.GameRoad.Enabled Or race.carenemy1_mover.Enabled Or
                         race.carenemy2_mover.Enabled Or race.carenemy3_mover.Enabled)

            race.Replay_Game.PerformClick()
            Assert.False(race.End_game.Visible Or race.Replay_Game.Visible)
            Assert.True(race.GameRoad.Enabled)
            Tick(race.GameRoad)
            Assert.Equal("Speed 3", race.speed_txt.Text)
            PassEnemies(race, 1)
            Assert.Equal("Score 1", race.score_txt.Text)
        End Using
    End Sub

    <Fact>
    Sub CarStopsAtTheEdges()
        Using race As New GameRace()
            race.Show()
            race.Car1.Left = 280
            Tick(race.Right_mover)
            Tick(race.Right_mover)
            ' 280 plus one 5-pixel step gives 285, and the assertion expects 285 after two ticks,
            ' so the second tick must not move the car further right.
            Assert.Equal(285, race.Car1.Left)
            race.Car1.Left = 1
            Tick(race.Left_mover)
            Tick(race.Left_mover)
            Assert.Equal(-4, race.Car1.Left)
        End Using
    End Sub

    <Fact>
    Sub StripeGoesBackAboveTheTop()
        Using race As New GameRace()
            race.Show()
            race.PictureBox1.Top = race.Height - 3
            Tick(race.GameRoad)
            ' Top starts 3 pixels short of the window height, so one 3-pixel tick reaches the
            ' bottom and the stripe wraps to just above the top.
            Assert.Equal(-race.PictureBox1.Height, race.PictureBox1.Top)
        End Using
    End Sub

    <Fact>
    Sub SpeedStepsWithScore()
        Using race As New GameRace()
            race.Show()
            PassEnemies(race, 1)
            ' Checked after 1, 11, 21 and 31 passes: speed rises by one for each ten points, then
            ' jumps to 7.
            For Each expected In {"Speed 3", "Speed 4", "Speed 5", "Speed 7"}
                Tick(race.GameRoad)
                Assert.Equal(expected, race.speed_txt.Text)
                PassEnemies(race, 10)
            Next
        End Using
    End Sub

End Class
