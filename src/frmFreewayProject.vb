''' <summary>
''' Runs a two-player road-crossing game on one form. Two spawner timers each pick one of five lanes
''' at random and start that lane's car timer. The car timer moves the car 5 pixels per tick, parks
''' it beyond the far edge once it leaves, and tests both players against it. Key presses move each
''' player up a fixed ladder of Y values, adding 100 at the top, while a collision sends that player
''' back to the bottom and subtracts 50. Scores are kept only as label text read back with Val, and
''' a tick counter compares them after 60 ticks to end the game.
''' </summary>
Public Class frmFreewayProject

    ''' <summary>
    ''' Used only by tmrCarSender; number holds its latest pick so the If chain there can test it.
    ''' </summary>
    Dim randomizer As New Random
    Dim number As Integer = Nothing

    ''' <summary>
    ''' A second generator and pick, used by tmrCarSender2, which launches cars 6 to 10.
    ''' </summary>
    Dim randomizer2 As New Random
    Dim number2 As Integer = Nothing

    ''' <summary>
    ''' Counts tmrTimeCounter ticks from zero; the game ends on the tick that brings it to 60.
    ''' </summary>
    Dim time As Integer
    ''' <summary>
    ''' Assigned only when time reaches 60, just before it is shown in the closing message.
    ''' </summary>
    Dim winner As String

    ''' <summary>
    ''' Launches at most one upper-lane car per tick. Next(1, 6) excludes its upper bound, so number
    ''' is 1 to 5 and every value matches exactly one of the Ifs below. If the chosen car is already
    ''' crossing, nothing here resets its location, so it keeps moving and the pick adds no new car.
    ''' </summary>
    Private Sub tmrCarSender_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCarSender.Tick
        'Generates a random number between 1 and 5
        number = randomizer.Next(1, 6)

        'Shows the car corrisponding with the number and turns on its timer
        If number = 1 Then
            picCar1.Visible = True
            tmrCar1.Enabled = True
        End If
        If number = 2 Then
            picCar2.Visible = True
            tmrCar2.Enabled = True
        End If
        If number = 3 Then
            picCar3.Visible = True
            tmrCar3.Enabled = True
        End If
        If number = 4 Then
            picCar4.Visible = True
            tmrCar4.Enabled = True
        End If
        If number = 5 Then
            picCar5.Visible = True
            tmrCar5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each tick moves the car, parks it if it has left the road, and only then tests both players,
    ''' so the hit test sees the post-move position. Cars 2 to 5 repeat this handler with their own
    ''' lane Y.
    ''' </summary>
    Private Sub tmrCar1_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar1.Tick
        ' Starting from the parked X of -40, the car needs 95 ticks to pass 430. After 94 ticks it
        ' sits at exactly 430, which the strict > test does not accept, and after 95 it reaches
        ' 435.
        picCar1.Left += 5
        If picCar1.Location.X > 430 Then
            'When car1 gets to the edge of the form, hides the car and resets its location. Also, disables the timer
            picCar1.Visible = False
            ' Lane Y 50 must stay equal to a Y the player ladder stops on, because the hit tests
            ' compare Y with =. The collision math treats cars as 40 wide, so X -40 puts the car's
            ' right edge at 0.
            picCar1.Location = New Point(-40, 50)
            tmrCar1.Enabled = False
        End If

        'Checks to see if the cars hit the players and acts accordingly by resetting the player to the start point and deducting 50 points
        If picPlayer1.Location.X + 20 > picCar1.Location.X And picPlayer1.Location.X < picCar1.Location.X And picPlayer1.Location.Y = picCar1.Location.Y Or picPlayer1.Location.X < picCar1.Location.X + 40 And picPlayer1.Location.X + 20 > picCar1.Location.X + 40 And picPlayer1.Location.Y = picCar1.Location.Y Or picPlayer1.Location.X > picCar1.Location.X And picPlayer1.Location.X + 20 < picCar1.Location.X + 40 And picPlayer1.Location.Y = picCar1.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            ' Val reads the label's leading number, so empty or non-numeric text counts as 0; the
            ' score can fall below zero, and the Double result is written back as text.
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        ' Both players are tested on every tick, so one car can hit both in the same tick when
        ' they share its Y. A car at X 195 spans 195 to 235, catching player 1 (180 to 200) by its
        ' left edge and player 2 (230 to 250) by its right edge.
        If picPlayer2.Location.X + 20 > picCar1.Location.X And picPlayer2.Location.X < picCar1.Location.X And picPlayer2.Location.Y = picCar1.Location.Y Or picPlayer2.Location.X < picCar1.Location.X + 40 And picPlayer2.Location.X + 20 > picCar1.Location.X + 40 And picPlayer2.Location.Y = picCar1.Location.Y Or picPlayer2.Location.X > picCar1.Location.X And picPlayer2.Location.X + 20 < picCar1.Location.X + 40 And picPlayer2.Location.Y = picCar1.Location.Y Then
            ' Player 2's start column is 230, 50 pixels right of player 1's, and Y 465 is the
            ' bottom of the ladder.
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    Private Sub tmrCar2_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar2.Tick
        picCar2.Left += 5
        If picCar2.Location.X > 430 Then
            picCar2.Visible = False
            ' Lane Y 85 is the stop the ladder reaches from 120, so this car meets players there.
            picCar2.Location = New Point(-40, 85)
            tmrCar2.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar2.Location.X And picPlayer1.Location.X < picCar2.Location.X And picPlayer1.Location.Y = picCar2.Location.Y Or picPlayer1.Location.X < picCar2.Location.X + 40 And picPlayer1.Location.X + 20 > picCar2.Location.X + 40 And picPlayer1.Location.Y = picCar2.Location.Y Or picPlayer1.Location.X > picCar2.Location.X And picPlayer1.Location.X + 20 < picCar2.Location.X + 40 And picPlayer1.Location.Y = picCar2.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar2.Location.X And picPlayer2.Location.X < picCar2.Location.X And picPlayer2.Location.Y = picCar2.Location.Y Or picPlayer2.Location.X < picCar2.Location.X + 40 And picPlayer2.Location.X + 20 > picCar2.Location.X + 40 And picPlayer2.Location.Y = picCar2.Location.Y Or picPlayer2.Location.X > picCar2.Location.X And picPlayer2.Location.X + 20 < picCar2.Location.X + 40 And picPlayer2.Location.Y = picCar2.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    Private Sub tmrCar3_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar3.Tick
        picCar3.Left += 5
        If picCar3.Location.X > 430 Then
            picCar3.Visible = False
            ' Parks in the lane at Y 120, one 35-pixel ladder step below car 2's lane.
            picCar3.Location = New Point(-40, 120)
            tmrCar3.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar3.Location.X And picPlayer1.Location.X < picCar3.Location.X And picPlayer1.Location.Y = picCar3.Location.Y Or picPlayer1.Location.X < picCar3.Location.X + 40 And picPlayer1.Location.X + 20 > picCar3.Location.X + 40 And picPlayer1.Location.Y = picCar3.Location.Y Or picPlayer1.Location.X > picCar3.Location.X And picPlayer1.Location.X + 20 < picCar3.Location.X + 40 And picPlayer1.Location.Y = picCar3.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar3.Location.X And picPlayer2.Location.X < picCar3.Location.X And picPlayer2.Location.Y = picCar3.Location.Y Or picPlayer2.Location.X < picCar3.Location.X + 40 And picPlayer2.Location.X + 20 > picCar3.Location.X + 40 And picPlayer2.Location.Y = picCar3.Location.Y Or picPlayer2.Location.X > picCar3.Location.X And picPlayer2.Location.X + 20 < picCar3.Location.X + 40 And picPlayer2.Location.Y = picCar3.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    Private Sub tmrCar4_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar4.Tick
        picCar4.Left += 5
        If picCar4.Location.X > 430 Then
            picCar4.Visible = False
            ' Parks in the lane at Y 155.
            picCar4.Location = New Point(-40, 155)
            tmrCar4.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar4.Location.X And picPlayer1.Location.X < picCar4.Location.X And picPlayer1.Location.Y = picCar4.Location.Y Or picPlayer1.Location.X < picCar4.Location.X + 40 And picPlayer1.Location.X + 20 > picCar4.Location.X + 40 And picPlayer1.Location.Y = picCar4.Location.Y Or picPlayer1.Location.X > picCar4.Location.X And picPlayer1.Location.X + 20 < picCar4.Location.X + 40 And picPlayer1.Location.Y = picCar4.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar4.Location.X And picPlayer2.Location.X < picCar4.Location.X And picPlayer2.Location.Y = picCar4.Location.Y Or picPlayer2.Location.X < picCar4.Location.X + 40 And picPlayer2.Location.X + 20 > picCar4.Location.X + 40 And picPlayer2.Location.Y = picCar4.Location.Y Or picPlayer2.Location.X > picCar4.Location.X And picPlayer2.Location.X + 20 < picCar4.Location.X + 40 And picPlayer2.Location.Y = picCar4.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    Private Sub tmrCar5_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar5.Tick
        picCar5.Left += 5
        If picCar5.Location.X > 430 Then
            picCar5.Visible = False
            ' Parks in the lane at Y 190, the first stop above the 235 row, which no car's parked
            ' Y uses, so a player standing at 235 is never hit.
            picCar5.Location = New Point(-40, 190)
            tmrCar5.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar5.Location.X And picPlayer1.Location.X < picCar5.Location.X And picPlayer1.Location.Y = picCar5.Location.Y Or picPlayer1.Location.X < picCar5.Location.X + 40 And picPlayer1.Location.X + 20 > picCar5.Location.X + 40 And picPlayer1.Location.Y = picCar5.Location.Y Or picPlayer1.Location.X > picCar5.Location.X And picPlayer1.Location.X + 20 < picCar5.Location.X + 40 And picPlayer1.Location.Y = picCar5.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar5.Location.X And picPlayer2.Location.X < picCar5.Location.X And picPlayer2.Location.Y = picCar5.Location.Y Or picPlayer2.Location.X < picCar5.Location.X + 40 And picPlayer2.Location.X + 20 > picCar5.Location.X + 40 And picPlayer2.Location.Y = picCar5.Location.Y Or picPlayer2.Location.X > picCar5.Location.X And picPlayer2.Location.X + 20 < picCar5.Location.X + 40 And picPlayer2.Location.Y = picCar5.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the upper handlers for cars 6 to 10. The car moves left 5 pixels per tick and is
    ''' parked once X drops below -40. It therefore goes from 430 to -45 in 95 ticks before parking,
    ''' since &lt; does not accept -40 itself.
    ''' </summary>
    Private Sub tmrCar6_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar6.Tick
        picCar6.Left -= 5
        If picCar6.Location.X < -40 Then
            picCar6.Visible = False
            ' Reparks at X 430, the upper cars' exit threshold, in the lane at Y 280, the stop the
            ' ladder reaches just before its 45-pixel jump to 235.
            picCar6.Location = New Point(430, 280)
            tmrCar6.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar6.Location.X And picPlayer1.Location.X < picCar6.Location.X And picPlayer1.Location.Y = picCar6.Location.Y Or picPlayer1.Location.X < picCar6.Location.X + 40 And picPlayer1.Location.X + 20 > picCar6.Location.X + 40 And picPlayer1.Location.Y = picCar6.Location.Y Or picPlayer1.Location.X > picCar6.Location.X And picPlayer1.Location.X + 20 < picCar6.Location.X + 40 And picPlayer1.Location.Y = picCar6.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar6.Location.X And picPlayer2.Location.X < picCar6.Location.X And picPlayer2.Location.Y = picCar6.Location.Y Or picPlayer2.Location.X < picCar6.Location.X + 40 And picPlayer2.Location.X + 20 > picCar6.Location.X + 40 And picPlayer2.Location.Y = picCar6.Location.Y Or picPlayer2.Location.X > picCar6.Location.X And picPlayer2.Location.X + 20 < picCar6.Location.X + 40 And picPlayer2.Location.Y = picCar6.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    Private Sub tmrCar7_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar7.Tick
        picCar7.Left -= 5
        If picCar7.Location.X < -40 Then
            picCar7.Visible = False
            ' Lane at Y 315.
            picCar7.Location = New Point(430, 315)
            tmrCar7.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar7.Location.X And picPlayer1.Location.X < picCar7.Location.X And picPlayer1.Location.Y = picCar7.Location.Y Or picPlayer1.Location.X < picCar7.Location.X + 40 And picPlayer1.Location.X + 20 > picCar7.Location.X + 40 And picPlayer1.Location.Y = picCar7.Location.Y Or picPlayer1.Location.X > picCar7.Location.X And picPlayer1.Location.X + 20 < picCar7.Location.X + 40 And picPlayer1.Location.Y = picCar7.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar7.Location.X And picPlayer2.Location.X < picCar7.Location.X And picPlayer2.Location.Y = picCar7.Location.Y Or picPlayer2.Location.X < picCar7.Location.X + 40 And picPlayer2.Location.X + 20 > picCar7.Location.X + 40 And picPlayer2.Location.Y = picCar7.Location.Y Or picPlayer2.Location.X > picCar7.Location.X And picPlayer2.Location.X + 20 < picCar7.Location.X + 40 And picPlayer2.Location.Y = picCar7.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    Private Sub tmrCar8_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar8.Tick
        picCar8.Left -= 5
        If picCar8.Location.X < -40 Then
            picCar8.Visible = False
            ' Lane at Y 350; like every lane, 35 pixels from its neighbours in the same group.
            picCar8.Location = New Point(430, 350)
            tmrCar8.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar8.Location.X And picPlayer1.Location.X < picCar8.Location.X And picPlayer1.Location.Y = picCar8.Location.Y Or picPlayer1.Location.X < picCar8.Location.X + 40 And picPlayer1.Location.X + 20 > picCar8.Location.X + 40 And picPlayer1.Location.Y = picCar8.Location.Y Or picPlayer1.Location.X > picCar8.Location.X And picPlayer1.Location.X + 20 < picCar8.Location.X + 40 And picPlayer1.Location.Y = picCar8.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar8.Location.X And picPlayer2.Location.X < picCar8.Location.X And picPlayer2.Location.Y = picCar8.Location.Y Or picPlayer2.Location.X < picCar8.Location.X + 40 And picPlayer2.Location.X + 20 > picCar8.Location.X + 40 And picPlayer2.Location.Y = picCar8.Location.Y Or picPlayer2.Location.X > picCar8.Location.X And picPlayer2.Location.X + 20 < picCar8.Location.X + 40 And picPlayer2.Location.Y = picCar8.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    Private Sub tmrCar9_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar9.Tick
        picCar9.Left -= 5
        If picCar9.Location.X < -40 Then
            picCar9.Visible = False
            ' Lane at Y 385.
            picCar9.Location = New Point(430, 385)
            tmrCar9.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar9.Location.X And picPlayer1.Location.X < picCar9.Location.X And picPlayer1.Location.Y = picCar9.Location.Y Or picPlayer1.Location.X < picCar9.Location.X + 40 And picPlayer1.Location.X + 20 > picCar9.Location.X + 40 And picPlayer1.Location.Y = picCar9.Location.Y Or picPlayer1.Location.X > picCar9.Location.X And picPlayer1.Location.X + 20 < picCar9.Location.X + 40 And picPlayer1.Location.Y = picCar9.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar9.Location.X And picPlayer2.Location.X < picCar9.Location.X And picPlayer2.Location.Y = picCar9.Location.Y Or picPlayer2.Location.X < picCar9.Location.X + 40 And picPlayer2.Location.X + 20 > picCar9.Location.X + 40 And picPlayer2.Location.Y = picCar9.Location.Y Or picPlayer2.Location.X > picCar9.Location.X And picPlayer2.Location.X + 20 < picCar9.Location.X + 40 And picPlayer2.Location.Y = picCar9.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    Private Sub tmrCar10_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCar10.Tick
        picCar10.Left -= 5
        If picCar10.Location.X < -40 Then
            picCar10.Visible = False
            ' Lane at Y 420, the first stop a player reaches from the 465 start, so this car
            ' threatens a player on the first press after every reset.
            picCar10.Location = New Point(430, 420)
            tmrCar10.Enabled = False
        End If

        If picPlayer1.Location.X + 20 > picCar10.Location.X And picPlayer1.Location.X < picCar10.Location.X And picPlayer1.Location.Y = picCar10.Location.Y Or picPlayer1.Location.X < picCar10.Location.X + 40 And picPlayer1.Location.X + 20 > picCar10.Location.X + 40 And picPlayer1.Location.Y = picCar10.Location.Y Or picPlayer1.Location.X > picCar10.Location.X And picPlayer1.Location.X + 20 < picCar10.Location.X + 40 And picPlayer1.Location.Y = picCar10.Location.Y Then
            picPlayer1.Location = New Point(180, 465)
            lblScorePlayer1.Text = Val(lblScorePlayer1.Text) - 50
        End If

        If picPlayer2.Location.X + 20 > picCar10.Location.X And picPlayer2.Location.X < picCar10.Location.X And picPlayer2.Location.Y = picCar10.Location.Y Or picPlayer2.Location.X < picCar10.Location.X + 40 And picPlayer2.Location.X + 20 > picCar10.Location.X + 40 And picPlayer2.Location.Y = picCar10.Location.Y Or picPlayer2.Location.X > picCar10.Location.X And picPlayer2.Location.X + 20 < picCar10.Location.X + 40 And picPlayer2.Location.Y = picCar10.Location.Y Then
            picPlayer2.Location = New Point(230, 465)
            lblScorePlayer2.Text = Val(lblScorePlayer2.Text) - 50
        End If
    End Sub

    ''' <summary>
    ''' Movement is upward only; other keys match no Case and do nothing. Tracing the ladder from
    ''' 465: 420, 385, 350, 315, 280, then 45-pixel jumps to 235 and 190, then 155, 120, 85, 50, and
    ''' a last jump to 5, so twelve presses score. Every stop except 465, 235 and 5 equals a Y that
    ''' a car is parked at. The hit tests rely on that exact equality, so changing a step size or
    ''' start Y can leave a player on a row no car can hit.
    ''' </summary>
    Private Sub frmFreewayProject_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'When a movement key is pressed, the player moves up. If he reaches the final lane of the screen then he scores 100 points and gets teleported back to the bottom lane. If he moves up normally the player will move up 35 pixels, but if he moves up a lane he will move up 45 pixels in order to line up with the lane
        Select Case e.KeyCode
            Case Keys.Up
                If picPlayer2.Location.Y = 465 Or picPlayer2.Location.Y = 280 Or picPlayer2.Location.Y = 50 Or picPlayer2.Location.Y = 235 Then
                    picPlayer2.Top -= 45
                Else
                    picPlayer2.Top -= 35
                End If

                ' Y 5 is reached only by the jump from 50. Checking right after the step turns a
                ' top crossing into a return to the start and 100 points before this handler
                ' returns, so no car tick ever sees the player at 5.
                If picPlayer2.Location.Y = 5 Then
                    picPlayer2.Location = New Point(230, 465)
                    lblScorePlayer2.Text = Val(lblScorePlayer2.Text) + 100
                End If

            ' Player 1's W key follows the identical ladder in column 180, where player 2's branch
            ' above uses 230.
            Case Keys.W
                If picPlayer1.Location.Y = 465 Or picPlayer1.Location.Y = 280 Or picPlayer1.Location.Y = 50 Or picPlayer1.Location.Y = 235 Then
                    picPlayer1.Top -= 45
                Else
                    picPlayer1.Top -= 35
                End If

                If picPlayer1.Location.Y = 5 Then
                    picPlayer1.Location = New Point(180, 465)
                    lblScorePlayer1.Text = Val(lblScorePlayer1.Text) + 100
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Launches at most one lower-lane car per tick, mapping 1 to 5 onto cars 6 to 10 the same way
    ''' tmrCarSender_Tick maps them onto cars 1 to 5.
    ''' </summary>
    Private Sub tmrCarSender2_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCarSender2.Tick
        number2 = randomizer2.Next(1, 6)

        If number2 = 1 Then
            picCar6.Visible = True
            tmrCar6.Enabled = True
        End If
        If number2 = 2 Then
            picCar7.Visible = True
            tmrCar7.Enabled = True
        End If
        If number2 = 3 Then
            picCar8.Visible = True
            tmrCar8.Enabled = True
        End If
        If number2 = 4 Then
            picCar9.Visible = True
            tmrCar9.Enabled = True
        End If
        If number2 = 5 Then
            picCar10.Visible = True
            tmrCar10.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' MsgBox is modal, so Load waits here until the player dismisses it, and the tick counter
    ''' starts only after that.
    ''' </summary>
    Private Sub frmFreewayProject_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Tells the player the controls and how to get points
        MsgBox("Welcome to Freeway! Player one is on the left and uses W to move up, while player two is on the right and uses the up arrow key to move up. You cannot move down. When you reach the top you earn 100 points and get sent back to the bottom. When you hit a car you lose 50 points and get sent back to the bottom. Compete against your friend to get the highest score in 60 seconds.")
        tmrTimeCounter.Enabled = True
    End Sub

    ''' <summary>
    ''' time is checked for exactly 60, so the end-of-game branch runs once; a tick that fires while
    ''' the closing message is open pushes time past 60 and does nothing.
    ''' </summary>
    Private Sub tmrTimeCounter_Tick(sender As System.Object, e As System.EventArgs) Handles tmrTimeCounter.Tick
        'Tells the winner of the game if the time expires
        time += 1
        If time = 60 Then
            ' The three comparisons cover greater, less and equal, so exactly one of them assigns
            ' winner; a blank label counts as 0 through Val, as elsewhere.
            If Val(lblScorePlayer1.Text) > Val(lblScorePlayer2.Text) Then
                winner = "Player 1 wins!"
            End If
            If Val(lblScorePlayer2.Text) > Val(lblScorePlayer1.Text) Then
                winner = "Player 2 wins!"
            End If
            If Val(lblScorePlayer1.Text) = Val(lblScorePlayer2.Text) Then
                winner = "It was a tie!"
            End If

            MsgBox("Time's up! " & winner & " Congratulations!")
            ' MsgBox returns only when dismissed, so the form closes right after the result has
            ' been acknowledged.
            Me.Close()
        End If
    End Sub
End Class
