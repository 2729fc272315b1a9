''' <summary>
''' Plays the game through Form1's default instance, as the program joins it: each test shows a
''' fresh Form1 and raises its timers' and keys' events. Windows Forms objects and the default
''' instances are shared, so all tests stay in this one class and run one at a time.
''' </summary>
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the same object that My.Forms.Form1 returns, so fields the tests set through it are
    ''' the ones the game's handlers read.
    ''' </summary>
    Private ReadOnly Game As Global.Snake.Form1

    ''' <summary>
    ''' xUnit builds a new GameTests for each test, so every test gets its own Show. The first test
    ''' shows that the form is already playing when this call returns: PlayerSnake is filled and
    ''' both timers are running.
    ''' </summary>
    Public Sub New()
        Game = Global.Snake.My.Forms.Form1
        Game.Show()
    End Sub

    ''' <summary>
    ''' Setting a My.Forms default instance to Nothing drops it, so the next test's constructor gets
    ''' a new Form1 and any Form2 left open is not reused.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Global.Snake.My.Forms.Form2 = Nothing
        Global.Snake.My.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' Calls the protected OnTick or OnKeyDown through reflection. This runs the Handles
    ''' subscriptions right away, in the test's thread, without a message loop or real input.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' One call is one full Timer1_Tick: the head moves 7 pixels, then the 14 segments follow, then
    ''' the collision and marker checks run.
    ''' </summary>
    Private Sub Tick(Optional ByVal times As Integer = 1)
        For i As Integer = 1 To times
            Raise(Game.Timer1, "OnTick", EventArgs.Empty)
        Next
    End Sub

    Private Sub Press(ByVal key As Keys)
        Raise(Game, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>
    ''' Returns as soon as Timer1 is off, whether from a crash or a win. The 200 cap only bounds the
    ''' loop, so callers must still assert on how it ended.
    ''' </summary>
    Private Sub TickUntilStopped()
        For i As Integer = 1 To 200
            If Not Game.Timer1.Enabled Then Return
            Tick()
        Next
    End Sub

    ''' <summary>
    ''' With the head heading "R", one tick moves it 7 pixels onto the marker. For a marker at (200,
    ''' 50) the head starts at (193, 50) and ends at (200, 50), overlapping it.
    ''' </summary>
    Private Sub TouchWithHead(ByVal marker As Label)
        Game.FrontBox.Location = New Point(marker.Left - 7, marker.Top)
        Tick()
    End Sub

    ''' <summary>
    ''' Point is a value type, so this snapshot does not change when the boxes move later.
    ''' </summary>
    Private Function Locations() As Point()
        Return Array.ConvertAll(Game.PlayerSnake, Function(pb) pb.Location)
    End Function

    <Fact>
    Public Sub StartFillsPlayerSnakeAndRunsBothTimers()
        ' Index 0 is the head, and Box1 to Box14 follow in order, which is the order Timer1_Tick
        ' moves them.
        Assert.Equal(New PictureBox() {Game.FrontBox, Game.Box1, Game.Box2, Game.Box3, Game.Box4, Game.Box5, Game.Box6, Game.Box7, _
                                       Game.Box8, Game.Box9, Game.Box10, Game.Box11, Game.Box12, Game.Box13, Game.Box14}, Game.PlayerSnake)
        Assert.Equal(New Point(112, 35), Game.FrontBox.Location)
        Assert.True(Game.Timer1.Enabled)
        Assert.True(Game.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub TickMovesTheHeadAlongItsTagAndEachSegmentFollows()
        Dim before As Point() = Locations()
        Tick()
        Dim after As Point() = Locations()
        ' The head starts with Tag "R". The segments are spaced 7 pixels apart, so each one lands
        ' where the one in front of it stood.
        Assert.Equal(New Point(before(0).X + 7, before(0).Y), after(0))
        For i As Integer = 1 To 14
            Assert.Equal(before(i - 1), after(i))
        Next
    End Sub

    <Fact>
    Public Sub DodgeBoxBouncesBetweenItsTwoWalls()
        ' DodgeBox starts moving up until it touches PictureBox99. The direction changes at the
        ' end of that tick, so the next tick already steps +1 toward PictureBox98.
        For Each wallAndStep As KeyValuePair(Of PictureBox, Integer) In New Dictionary(Of PictureBox, Integer) From {{Game.PictureBox99, -1}, {Game.PictureBox98, 1}}
            For i As Integer = 1 To 200
                Dim top As Integer = Game.DodgeBox.Top
                Raise(Game.Timer2, "OnTick", EventArgs.Empty)
                Assert.Equal(top + wallAndStep.Value, Game.DodgeBox.Top)
                If Game.DodgeBox.Bounds.IntersectsWith(wallAndStep.Key.Bounds) Then Exit For
            Next
            Assert.True(Game.DodgeBox.Bounds.IntersectsWith(wallAndStep.Key.Bounds))
        Next
    End Sub

    <Fact>
    Public Sub RunningIntoAWallOrADodgeBoxStopsTheGameAndShowsYouLost()
        TickUntilStopped()
        Assert.True(Game.FrontBox.Bounds.IntersectsWith(Game.PictureBox35.Bounds))
        Assert.False(Game.Timer1.Enabled)
        Assert.False(Game.Timer2.Enabled)
        Assert.True(Global.Snake.My.Forms.Form2.Visible)
        Assert.Equal("You lost!", Global.Snake.My.Forms.Form2.Label1.Text)
        ' After the next tick Box1 stands on the corner at (112, 35), and the dodge box touches it alone.
        Game.Restart()
        Press(Keys.Down)
        Game.DodgeBox.Location = New Point(115, 26)
        Tick()
        Assert.True(Game.DodgeBox.Bounds.IntersectsWith(Game.Box1.Bounds))
        ' The head is not touching anything, so it is the segment check that stops the timer here.
        Assert.False(Game.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub TouchingAMarkerRemovesItAndSetsItsFlag()
        ' Only the head is placed each time. The other markers stay where they are, so one touch
        ' sets exactly one flag.
        TouchWithHead(Game.Label3)
        Assert.True(Game.goal4Reached)
        TouchWithHead(Game.Label5)
        Assert.True(Game.goal3Reached)
        Assert.False(Game.goal1Reached Or Game.goal2Reached Or Game.goal5Reached)
        TouchWithHead(Game.Label6)
        Assert.True(Game.chk1Reached)
        Assert.False(Game.chk2Reached)
        TouchWithHead(Game.Label7)
        Assert.True(Game.chk2Reached)
        For Each marker As Label In New Label() {Game.Label3, Game.Label5, Game.Label6, Game.Label7}
            Assert.False(Game.Controls.Contains(marker))
        Next
        Assert.True(Game.Controls.Contains(Game.Label1))
    End Sub

    <Fact>
    Public Sub TheFifthGoalWinsTheGame()
        ' Four goals are set ahead of time, so touching Label4 (goal 5) completes the set.
        Game.goal1Reached = True
        Game.goal2Reached = True
        Game.goal3Reached = True
        Game.goal4Reached = True
        Dim shown As String = Nothing
        ' MsgBox is modal and blocks TouchWithHead. This Windows Forms timer still ticks inside
        ' the modal loop, so it can find the box by its caption and close it, which lets the call
        ' return.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "You won")
                                    If box IsNot Nothing Then
                                        shown = box.Text
                                        box.Close()
                                    End If
                                End Sub
        closer.Start()
        TouchWithHead(Game.Label4)
        ' Disposed before the asserts so it cannot fire during later tests.
        closer.Dispose()
        Assert.Equal("You won", shown)
        Assert.True(Game.goal5Reached)
        Assert.False(Game.Timer1.Enabled)
        Assert.False(Game.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub EverySegmentTurnsWhereTheHeadTurned()
        ' Each Box i reaches the corner at (112, 35) at the start of tick i+1. After 15 ticks
        ' every segment has turned, and the head is at y = 35 + 7 * 15 = 140.
        Press(Keys.Down)
        Tick(15)
        For i As Integer = 0 To 14
            Assert.Equal(New Point(112, 35 + 7 * (15 - i)), Game.PlayerSnake(i).Location)
            Assert.Equal("D", Game.PlayerSnake(i).Tag)
        Next
    End Sub

    <Fact>
    Public Sub LeftOrRightWhileHeadingRightIsIgnored()
        Press(Keys.Left)
        Press(Keys.Right)
        Assert.Equal("R", Game.FrontBox.Tag)
        Assert.Equal(New Point(0, 0), Game.TagChangeLocation(0))
        Assert.DoesNotContain(True, Game.turning)
    End Sub

    <Fact>
    Public Sub ATurnSlotIsFreedOnceTheLastSegmentHasPassedIt()
        ' Box1 is counted on tick 2 and Box14 on tick 15, so after 14 ticks Checks(0) is 13. The
        ' fifteenth tick makes it 14, which frees the slot.
        Press(Keys.Down)
        Tick(14)
        Assert.True(Game.turning(0))
        Tick()
        Assert.False(Game.turning(0))
        Assert.Equal(New Point(0, 0), Game.TagChangeLocation(0))
        Assert.Equal(0, Game.Checks(0))
        ' Turn fills the first free slot, so the freed slot 0 is used again.
        Press(Keys.Right)
        Assert.True(Game.turning(0))
        Assert.Equal(Game.FrontBox.Location, Game.TagChangeLocation(0))
        Assert.Equal("R", Game.firstTag)
    End Sub

    <Fact>
    Public Sub YesAfterACrashStartsAgainFromTheLastCheckpoint()
        ' With checkpoint 2 reached, clicking Yes should put the snake back at Label7.
        Game.chk2Reached = True
        ' Two steps short of PictureBox35, then down into PictureBox34: the turn is still pending.
        Tick(100)
        Press(Keys.Down)
        TickUntilStopped()
        ' The crash happened before all segments passed the turn, so slot 0 is still in use when
        ' Form2 opens.
        Assert.True(Game.turning(0))
        Dim dialog As Global.Snake.Form2 = Global.Snake.My.Forms.Form2
        Assert.Equal("You lost!", dialog.Label1.Text)
        ' After the click, Form2 is disposed and the snake lies in a row ending at Label7, heading
        ' right. Every turn slot and count is cleared and both timers run again.
        dialog.Button1.PerformClick()
        Assert.True(dialog.IsDisposed)
        For i As Integer = 0 To 14
            Assert.Equal(New Point(Game.Label7.Left - 7 * i, Game.Label7.Top), Game.PlayerSnake(i).Location)
            Assert.Equal("R", Game.PlayerSnake(i).Tag)
        Next
        Assert.DoesNotContain(True, Game.turning)
        Assert.All(Game.TagChangeLocation, Sub(p) Assert.Equal(New Point(0, 0), p))
        Assert.All(Game.Checks, Sub(n) Assert.Equal(0, n))
        Assert.True(Game.Timer1.Enabled)
        Assert.True(Game.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub RestartFallsBackToCheckpointOneThenToTheStart()
        ' Three ticks move the snake off its start, so the reset position can be seen.
        Tick(3)
        Game.Restart()
        Assert.Equal(New Point(112, 35), Game.FrontBox.Location)
        Game.chk1Reached = True
        ' With chk1Reached set, the head goes to Label6 and the segments line up behind it, with
        ' Box14 14 steps (98 pixels) to the left.
        Game.Restart()
        Assert.Equal(Game.Label6.Location, Game.FrontBox.Location)
        Assert.Equal(New Point(Game.Label6.Left - 7 * 14, Game.Label6.Top), Game.Box14.Location)
    End Sub
End Class
