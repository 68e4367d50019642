''' <summary>
''' Drives frmFreewayProject through its own handlers: each tick and key is raised on the timer or
''' form that the game's Handles clauses listen to, and each check reads the controls on the form.
''' </summary>
Public Class FreewayTests

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    Private Shared Function GameTimer(game As frmFreewayProject, name As String) As Timer
        Return GetType(frmFreewayProject).GetProperty(name, Hidden).GetValue(game)
    End Function

    ''' <summary>
    ''' Raises an event through its protected On method, as Windows Forms does.
    ''' </summary>
    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, Hidden).Invoke(target, New Object() {e})
    End Sub

    Private Shared Sub Tick(game As frmFreewayProject, timerName As String)
        Raise(GameTimer(game, timerName), "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs an action of the game's while a test-side timer closes every other open form, that is
    ''' each message box that the game shows; tells whether one was shown.
    ''' </summary>
    Private Shared Function ShowsABox(game As Form, action As Action) As Boolean
        Dim shown = False
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot game).ToList()
                                            shown = True
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>
    ''' A shown game past its welcome box, whose timers the test ticks by hand.
    ''' </summary>
    Private Shared Function NewGame() As frmFreewayProject
        Dim game As New frmFreewayProject
        GameTimer(game, "tmrCarSender").Enabled = False
        GameTimer(game, "tmrCarSender2").Enabled = False
        ShowsABox(game, AddressOf game.Show)
        GameTimer(game, "tmrTimeCounter").Enabled = False
        Return game
    End Function

    Private Shared Function Lane(car As Integer) As Point
        If car <= 5 Then Return New Point(-40, 50 + 35 * (car - 1))
        Return New Point(430, 280 + 35 * (car - 6))
    End Function

    <Fact>
    Public Sub Start_OpensTheFreewayWindowAndStartsTheClockOnceTheWelcomeBoxIsClosed()
        Dim app = Activator.CreateInstance(GetType(frmFreewayProject).Assembly.GetType("Freeway_Project.My.MyApplication"))
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Using game As frmFreewayProject = app.GetType().GetProperty("MainForm", Hidden).GetValue(app)
            Assert.False(GameTimer(game, "tmrTimeCounter").Enabled)
            Assert.True(ShowsABox(game, AddressOf game.Show))
            Assert.True(GameTimer(game, "tmrTimeCounter").Enabled)
            Assert.Equal("Freeway", game.Text)
            Assert.Equal(New Size(430, 490), game.ClientSize)
            Assert.Equal(New Point(180, 465), game.Controls("picPlayer1").Location)
        End Using
    End Sub

    <Fact>
    Public Sub Traffic_SpawnersStartOneCarEachAndEveryCarDrivesItsLaneAndParksPastTheEdge()
        Using game = NewGame()
            Tick(game, "tmrCarSender")
            Tick(game, "tmrCarSender2")
            For Each side In {Enumerable.Range(1, 5), Enumerable.Range(6, 5)}
                Dim started = side.Where(Function(car) GameTimer(game, "tmrCar" & car).Enabled).ToList()
                Assert.Single(started)
                Assert.True(game.Controls("picCar" & started(0)).Visible)
            Next

            For car = 1 To 10
                Dim pic = game.Controls("picCar" & car)
                Dim start = Lane(car)
                Dim stepX = If(car <= 5, 5, -5)
                pic.Location = start
                pic.Visible = True
                GameTimer(game, "tmrCar" & car).Enabled = True
                Tick(game, "tmrCar" & car)
                Assert.Equal(New Point(start.X + stepX, start.Y), pic.Location)

                pic.Left = If(car <= 5, 430, -40)
                Tick(game, "tmrCar" & car)
                Assert.Equal(start, pic.Location)
                Assert.False(pic.Visible)
                Assert.False(GameTimer(game, "tmrCar" & car).Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Crossing_WAndUpClimbRowByRowAndTheTopScoresAHundredAndSendsHome()
        Using game = NewGame()
            For Each player In {(Key:=Keys.W, Number:=1, StartX:=180), (Key:=Keys.Up, Number:=2, StartX:=230)}
                Dim pic = game.Controls("picPlayer" & player.Number)
                For Each row In {420, 385, 350, 315, 280, 235, 190, 155, 120, 85, 50}
                    Raise(game, "OnKeyDown", New KeyEventArgs(player.Key))
                    Assert.Equal(New Point(player.StartX, row), pic.Location)
                Next
                Raise(game, "OnKeyDown", New KeyEventArgs(player.Key))
                Assert.Equal(New Point(player.StartX, 465), pic.Location)
                Assert.Equal("100", game.Controls("lblScorePlayer" & player.Number).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Hits_EveryCarSendsAPlayerOnItsRowHomeAndTakesFiftyBelowZeroToo()
        Using game = NewGame()
            For Each player In {(Number:=1, StartX:=180), (Number:=2, StartX:=230)}
                Dim pic = game.Controls("picPlayer" & player.Number)
                Dim score = game.Controls("lblScorePlayer" & player.Number)
                For car = 1 To 10
                    Dim row = Lane(car).Y
                    pic.Location = New Point(player.StartX, row)
                    ' After its move the car spans StartX - 10 to StartX + 30, around the player.
                    game.Controls("picCar" & car).Location = New Point(player.StartX - 10 - If(car <= 5, 5, -5), row)
                    Tick(game, "tmrCar" & car)
                    Assert.Equal(New Point(player.StartX, 465), pic.Location)
                    Assert.Equal(CStr(-50 * car), score.Text)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Hits_CountOnlyAnOverlapOnTheSameRow()
        Using game = NewGame()
            Dim player = game.Controls("picPlayer1")
            ' Player 1 stands at X 180 to 200; each car X is where car 1 stands after its move.
            For Each c In {(CarX:=150, Row:=50, Hit:=True), ' the car's front is inside the player
                           (CarX:=190, Row:=50, Hit:=True), ' the car's back is inside the player
                           (CarX:=170, Row:=50, Hit:=True), ' the player is inside the car
                           (CarX:=170, Row:=85, Hit:=False), ' the player is on another row
                           (CarX:=140, Row:=50, Hit:=False), ' the car's front just touches the player
                           (CarX:=200, Row:=50, Hit:=False)} ' the car's back just touches the player
                player.Location = New Point(180, c.Row)
                game.Controls("picCar1").Location = New Point(c.CarX - 5, 50)
                Tick(game, "tmrCar1")
                Assert.Equal(If(c.Hit, New Point(180, 465), New Point(180, c.Row)), player.Location)
            Next
            Assert.Equal("-150", game.Controls("lblScorePlayer1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MatchEnd_TheSixtiethSecondNamesTheWinnerAndClosesTheWindow()
        For Each match In {(One:="100", Two:="-50", Winner:="Player 1 wins!"),
                           (One:="0", Two:="50", Winner:="Player 2 wins!"),
                           (One:="-50", Two:="-50", Winner:="It was a tie!")}
            Using game = NewGame()
                game.Controls("lblScorePlayer1").Text = match.One
                game.Controls("lblScorePlayer2").Text = match.Two
                For elapsed = 1 To 59
                    Assert.False(ShowsABox(game, Sub() Tick(game, "tmrTimeCounter")))
                Next
                Assert.False(game.IsDisposed)
                Assert.True(ShowsABox(game, Sub() Tick(game, "tmrTimeCounter")))
                Assert.Equal(match.Winner, GetType(frmFreewayProject).GetField("winner", Hidden).GetValue(game))
                Assert.True(game.IsDisposed)
            End Using
        Next
    End Sub
End Class
