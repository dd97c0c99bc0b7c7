''' <summary>
''' Runs a scrolling lane-dodging game on a form. Timers move the road strip images down and wrap
''' them, move three enemy cars at rates derived from Speed, and move the player car while an arrow
''' key is held. Each enemy that passes the bottom adds a point and respawns above the form within
''' its own lane. The road timer raises Speed from Score and ends the game when the player car
''' touches any enemy. GameOver stops the timers, and the replay handler rebuilds the controls and
''' reruns Load.
''' </summary>
Public Class GameRace

    Dim Speed As Integer
    ''' <summary>
    ''' Holds the eight road strip boxes that the road timer scrolls; it is filled in Load, so it
    ''' must be refilled whenever the controls are rebuilt.
    ''' </summary>
    Dim road(7) As PictureBox
    Dim Score As Integer = 0

    Private Sub GameRace_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        My.Computer.Audio.Play(My.Resources.torvotrasYOUWIN_6, AudioPlayMode.BackgroundLoop)
        ' Seeds Rnd, which later picks enemy respawn positions.
        Randomize()
        Me.ShowIcon = True
        Me.Icon = My.Resources.insticon
        Speed = 3
        road(0) = PictureBox1
        road(1) = PictureBox2
        road(2) = PictureBox3
        road(3) = PictureBox4
        road(4) = PictureBox5
        road(5) = PictureBox6
        road(6) = PictureBox7
        road(7) = PictureBox8

    End Sub
    Private Sub GameRoad_Tick(sender As System.Object, e As System.EventArgs) Handles GameRoad.Tick

        For i As Integer = 0 To 7

            road(i).Top += Speed

            ' Once a strip's top reaches the form height, it moves to just above the top edge, so
            ' the strips cycle endlessly.
            If (road(i).Top >= Me.Height) Then

                road(i).Top = -road(i).Height

            End If

        Next
        ' Scores of exactly 10, 20 and 30 fall between the ranges, so Speed keeps its previous
        ' value there; for example, Score 10 still uses 3.
        If Score > 10 And Score < 20 Then
            Speed = 4

        End If
        If Score > 20 And Score < 30 Then
            Speed = 5
        End If
        If Score > 30 Then
            Speed = 7
        End If
        speed_txt.Text = "Speed " & Speed
        ' Any overlap with one of the three enemies ends the game.
        If Car1.Bounds.IntersectsWith(carenemy1.Bounds) Then
            GameOver()
        End If
        If Car1.Bounds.IntersectsWith(carenemy2.Bounds) Then
            GameOver()
        End If
        If Car1.Bounds.IntersectsWith(carenemy3.Bounds) Then
            GameOver()
        End If
    End Sub
    Private Sub GameOver()
        Replay_Game.Visible = True
        End_game.Visible = True
        GameRoad.Stop()
        Left_mover.Stop()
        Right_mover.Stop()
        carenemy1_mover.Stop()
        carenemy2_mover.Stop()
        carenemy3_mover.Stop()

    End Sub

    ''' <summary>
    ''' An arrow key starts a mover timer rather than moving the car once, so the car keeps moving
    ''' while the key is held.
    ''' </summary>
    Private Sub GameRace_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If (e.KeyCode = Keys.Right) Then
            Right_mover.Start()
        End If
        If (e.KeyCode = Keys.Left) Then
            Left_mover.Start()

        End If

    End Sub

    Private Sub Right_mover_Tick(sender As System.Object, e As System.EventArgs) Handles Right_mover.Tick


        ' The car moves in steps of 5 from below 281, so it can stop as far right as 285.
        If Car1.Location.X < 281 Then
            Car1.Left += 5
        End If
    End Sub

    Private Sub Left_mover_Tick(sender As System.Object, e As System.EventArgs) Handles Left_mover.Tick
        If Car1.Location.X > 0 Then
            Car1.Left -= 5
        End If
    End Sub

    ''' <summary>
    ''' Releasing any key stops both movers.
    ''' </summary>
    Private Sub GameRace_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Right_mover.Stop()
        Left_mover.Stop()

    End Sub

    Private Sub carenemy1_mover_Tick(sender As System.Object, e As System.EventArgs) Handles carenemy1_mover.Tick

        ' The Double result is rounded when stored in Top: Speed 3 gives 1.5, stored as 2.
        carenemy1.Top += Speed / 2
        If carenemy1.Top >= Me.Height Then
            Score += 1
            score_txt.Text = "Score " & Score
            ' Rnd is below 1, so the car restarts 0 to 150 pixels plus its own height above the
            ' form, and its Left falls between 0 and 70 for this lane.
            carenemy1.Top = -(Math.Ceiling(Rnd() * 150) + carenemy1.Height)
            carenemy1.Left = Math.Ceiling(Rnd() * 70) + 0
        End If

    End Sub

    Private Sub carenemy2_mover_Tick(sender As System.Object, e As System.EventArgs) Handles carenemy2_mover.Tick
        carenemy2.Top += Speed
        If carenemy2.Top >= Me.Height Then
            Score += 1
            score_txt.Text = "Score " & Score
            carenemy2.Top = -(Math.Ceiling(Rnd() * 150) + carenemy2.Height)
            carenemy2.Left = Math.Ceiling(Rnd() * 70) + 100
        End If
    End Sub

    Private Sub carenemy3_mover_Tick(sender As System.Object, e As System.EventArgs) Handles carenemy3_mover.Tick
        ' Speed 3 gives 4.5, which rounds to 4; Speed 7 gives 10.5, which rounds to 10.
        carenemy3.Top += Speed * 3 / 2
        If carenemy3.Top >= Me.Height Then
            Score += 1
            score_txt.Text = "Score " & Score
            carenemy3.Top = -(Math.Ceiling(Rnd() * 150) + carenemy3.Height)
            carenemy3.Left = Math.Ceiling(Rnd() * 70) + 211
        End If
    End Sub

    Private Sub Replay_Game_Click(sender As System.Object, e As System.EventArgs) Handles Replay_Game.Click
        Score = 0
        ' The old controls, their car images and timers are disposed. InitializeComponent builds new
        ' ones, so Load must run again to refill road with the new boxes and reset Speed to 3.
        Dim oldControls(Me.Controls.Count - 1) As Control
        Me.Controls.CopyTo(oldControls, 0)
        Me.Controls.Clear()
        For Each oldControl As Control In oldControls
            oldControl.BackgroundImage?.Dispose()
            oldControl.Dispose()
        Next
        components.Dispose()
        Me.InitializeComponent()
        GameRace_Load(e, e)

    End Sub

End Class
