Public Class Form1

    Dim Speed As Integer
    Dim road(7) As PictureBox
    Dim score As Integer = 0
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Initial speed
        Speed = 3

        ' Initializing all the road segments
        road(0) = PictureBox1
        road(1) = PictureBox2
        road(2) = PictureBox3
        road(3) = PictureBox4
        road(4) = PictureBox5
        road(5) = PictureBox6
        road(6) = PictureBox7
        road(7) = PictureBox8

    End Sub

    Private Sub RoadMover_Tick(sender As Object, e As EventArgs) Handles RoadMover.Tick

        ' Move road image down wind screen continuously
        For i = 0 To 7
            road(i).Top = road(i).Top + Speed
            ' Me.Height includes the title bar and borders, so a piece has fully left the 461-px
            ' client area before it wraps.
            If road(i).Top >= Me.Height Then
                ' Parks the segment just above the top, at -128 for these segments, so the line
                ' re-enters from above.
                road(i).Top = 0 - road(i).Height
            End If

            If Car.Bounds.IntersectsWith(EnemyCar1.Bounds) Then
                GameOver()
            End If
            If Car.Bounds.IntersectsWith(EnemyCar2.Bounds) Then
                GameOver()
            End If
            If Car.Bounds.IntersectsWith(EnemyCar3.Bounds) Then
                GameOver()
            End If
        Next

        ' Adjust speed with the score
        If score > 10 And score < 20 Then
            Speed = 5
        End If

        If score > 20 And score < 30 Then
            Speed = 10
        End If

        If score > 30 And score < 40 Then
            Speed = 20
        End If

        'Displaying the speed on screen
        SpeedText.Text = "Speed: " & Speed

    End Sub

    Private Sub GameOver()
        'Creating final actions when game ends
        GOSign.Visible = True
        RoadMover.Stop()
        Enemy1Mover.Stop()
        Enemy2Mover.Stop()
        Enemy3Mover.Stop()
        ScoreCounter.Stop()
        RestartButton.Visible = True
    End Sub


    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' If right key is pressed;
        If e.KeyCode = Keys.Right Then
            ' Start moving the car right
            RightMover.Start()
        End If

        ' If left key is pressed;
        If e.KeyCode = Keys.Left Then
            ' Start moving the car left
            LeftMover.Start()
        End If

    End Sub

    Private Sub LeftMover_Tick(sender As Object, e As EventArgs) Handles LeftMover.Tick
        ' Don't let car move pass the left border of the road
        If Car.Location.X > 0 Then
            Car.Left = Car.Left - 5
        End If
    End Sub

    Private Sub RightMover_Tick(sender As Object, e As EventArgs) Handles RightMover.Tick
        ' Don't let car move pass the right border of the road
        If Car.Location.X < 188 Then
            Car.Left = Car.Left + 5
        End If
    End Sub

    Private Sub Form1_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' If either keys are lifted;
        ' Stop moving the car
        RightMover.Stop()
        LeftMover.Stop()
    End Sub

    Private Sub Enemy1Mover_Tick(sender As Object, e As EventArgs) Handles Enemy1Mover.Tick
        ' Move car1 down wind screen continuously
        EnemyCar1.Top = EnemyCar1.Top + (Speed / 2)
        If EnemyCar1.Top >= Me.Height Then
            ' Respawns up to 150 px plus its own height above the top, so it reappears out of view
            ' after a random gap.
            EnemyCar1.Top = 0 - (Math.Ceiling(Rnd() * 150) + EnemyCar1.Height)
            ' Each enemy has its own band of Left: 0 to 50 here, 100 to 150 and 150 to 190 for the
            ' others.
            EnemyCar1.Left = Math.Ceiling(Rnd() * 50) + 0
        End If
    End Sub

    Private Sub Enemy2Mover_Tick(sender As Object, e As EventArgs) Handles Enemy2Mover.Tick
        ' Move car2 down wind screen continuously
        EnemyCar2.Top = EnemyCar2.Top + (Speed)
        If EnemyCar2.Top >= Me.Height Then
            EnemyCar2.Top = 0 - (Math.Ceiling(Rnd() * 150) + EnemyCar2.Height)
            EnemyCar2.Left = Math.Ceiling(Rnd() * 50) + 100
        End If
    End Sub

    Private Sub Enemy3Mover_Tick(sender As Object, e As EventArgs) Handles Enemy3Mover.Tick
        ' Move car3 down wind screen continuously
        EnemyCar3.Top = EnemyCar3.Top + ((Speed / 3) * 2)
        If EnemyCar3.Top >= Me.Height Then
            EnemyCar3.Top = 0 - (Math.Ceiling(Rnd() * 150) + EnemyCar3.Height)
            EnemyCar3.Left = Math.Ceiling(Rnd() * 40) + 150
        End If
    End Sub

    Private Sub ScoreCounter_Tick(sender As Object, e As EventArgs) Handles ScoreCounter.Tick
        ' Adding up to the score by a second
        score += 1
        ' Displaying the score on screen
        ScoreText.Text = "Score: " & score.ToString
    End Sub

    Private Sub RestartButton_Click(sender As Object, e As EventArgs) Handles RestartButton.Click
        ' Resetting score and re-initializing everything
        ' Also resetting the form
        score = 0
        ' Without clearing, InitializeComponent would add a second set of controls over the old
        ' ones. The old controls and the container of the old timers are disposed, so that no
        ' restart keeps their handles or a timer running.
        Dim oldControls(Me.Controls.Count - 1) As Control
        Me.Controls.CopyTo(oldControls, 0)
        Me.Controls.Clear()
        For Each oldControl In oldControls
            oldControl.Dispose()
        Next
        components.Dispose()
        ' The clicked RESTART button held the keys; give them back to the form so the arrows steer.
        Me.Focus()
        InitializeComponent()
        ' Rebinds road() to the new PictureBoxes from InitializeComponent and puts Speed back to
        ' 3. The designer timers start enabled, so play resumes.
        Form1_Load(sender, e)
        RestartButton.Visible = False
    End Sub
End Class
