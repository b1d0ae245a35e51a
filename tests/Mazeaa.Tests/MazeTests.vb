Imports Maze_aa

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test, so every test gets its own Form1 from Start and
''' Dispose closes it; the assembly attribute runs tests one at a time.
''' </summary>
Public Class MazeTests
    Implements IDisposable

    Private ReadOnly form As Form1 = Start()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub StartsOnTheTitleScreenWithThePasswordCheckNotPassed()
        Assert.Equal("Maze Quick Box", form.Text)
        Assert.Equal({"ゲーム(&G)", "編集(&E)", "設定(&S)"}, form.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text))
        Assert.Equal(0, Field(form, "game_aa"))
        ' pass_aa starts as seven spaces and pass_qaa as 0, the state the test name calls not
        ' passed.
        Assert.Equal(Space(7), Field(form, "pass_aa"))
        Assert.Equal(0, Field(form, "pass_qaa"))
    End Sub

    <Fact>
    Public Sub VersionInformationShowsItsMessage()
        Assert.Equal({"バージョン情報"}, Click(form.MenuItem5))
    End Sub

    <Theory>
    <InlineData(1, 473, 7707, 7706)>
    <InlineData(2, 607, 9620, 9618)>
    Public Sub EachMazeLoadsItsGridCountdownAndWalls(ByVal maze As Integer, ByVal walls As Integer, ByVal goal As Integer, ByVal wall As Integer)
        Assert.Equal({"メッセージ"}, Load(form, maze))
        Assert.Equal("Maze Quick Box - Maze-" & maze, form.Text)
        Assert.Equal(" 360", form.Label1.Text)
        Assert.True(form.Timer1.Enabled)
        Assert.False(form.MenuItem9.Enabled Or form.MenuItem10.Enabled)
        Dim grid As Integer() = Field(form, "dm_aa")
        ' Cells are indexed 1 + x + 101 * z, so 5101 is x 50, z 50; goal 7707 is x 30, z 76 and
        ' 9620 is x 24, z 95, and each wall index is the cell with x one lower.
        Assert.Equal(1, grid(1 + 50 + 101 * 50))
        Assert.Equal(9, grid(goal))
        Assert.Equal(0, grid(wall))
        ' The field is named after the walls value, mesh473 or mesh607.
        Assert.NotNull(Field(form, "mesh" & walls))
    End Sub

    <Fact>
    Public Sub KeysCountOnlyAfterTheCameraDropThenTheCountdownRuns()
        Load(form, 1)
        Press(form, Keys.Up, Keys.Right)
        ' Both keys came during the drop, so neither the step nor the turn took effect.
        Assert.Equal(50.0F, Field(form, "camp_dm_z"))
        Assert.Equal(0, Field(form, "cam_hooko"))
        Assert.InRange(Land(form), 31, 32)
        Assert.Equal(0.1F, Field(form, "camp_y"))
        Assert.Equal(" 360", form.Label1.Text)
        Tick(form, 9)
        Assert.Equal(" 359", form.Label1.Text)
        Press(form, Keys.Up)
        ' Heading 0 steps toward lower camp_dm_z, so 50 becomes 49.
        Assert.Equal(49.0F, Field(form, "camp_dm_z"))
    End Sub

    <Fact>
    Public Sub UpStepsInTheHeadingUntilAWallOrTheGridEdgeBlocks()
        Load(form, 2)
        Land(form)
        Press(form, Keys.Up)
        Assert.Equal(49.0F, Field(form, "camp_dm_z"))
        ' camp_z moves the other way, here 50 - camp_dm_z: 49 gives 1, and below 46 gives 4.
        Assert.Equal(1.0F, Field(form, "camp_z"))
        ' Row 45 above the start is a wall.
        Press(form, Keys.Up, Keys.Up, Keys.Up, Keys.Up)
        ' Only three of the four steps are taken; the fourth would enter that wall.
        Assert.Equal(46.0F, Field(form, "camp_dm_z"))
        Assert.Equal(4.0F, Field(form, "camp_z"))
        ' (100, 96) is an open cell on the east edge of maze 2.
        SetField(form, "camp_dm_x", 100.0F)
        SetField(form, "camp_dm_z", 96.0F)
        ' Two Rights turn heading 0 into 2, a quarter turn, and the Up that follows changes
        ' neither coordinate.
        Press(form, Keys.Right, Keys.Right, Keys.Up)
        Assert.Equal(100.0F, Field(form, "camp_dm_x"))
        Assert.Equal(96.0F, Field(form, "camp_dm_z"))
    End Sub

    <Fact>
    Public Sub LeftAndRightTurnByAnEighthAndWrap()
        Load(form, 1)
        Land(form)
        Press(form, Keys.Left)
        ' Left from heading 0 wraps to 7 and Right from 7 wraps back to 0.
        Assert.Equal(7, Field(form, "cam_hooko"))
        Press(form, Keys.Right)
        Assert.Equal(0, Field(form, "cam_hooko"))
        Press(form, Keys.Right)
        Assert.Equal(1, Field(form, "cam_hooko"))
    End Sub

    <Theory>
    <InlineData(1, "LLLURURULUUUUUUUUUUULULUUUURURUUULULUUUURURUUULULUUULULUUURURUUURURUUULULUUULULUUULU")>
    <InlineData(2, "LLLURULULUURURUURURULULUULULUUUUUULULURURUURURUULULUURURUULULUUUUURURUUUUULURRULUUULULURURUUULULUURURUUULULUURURUUULULUUULULUUURURUULULUURURULULUULULUURURUURU")>
    Public Sub WalkingToTheGoalClearsTheMaze(ByVal maze As Integer, ByVal path As String)
        Load(form, maze)
        Land(form)
        For Each key As Char In path
            ' L turns left, R turns right and any other letter steps forward.
            Press(form, If(key = "L"c, Keys.Left, If(key = "R"c, Keys.Right, Keys.Up)))
        Next
        Assert.True(form.Label4.Visible)
        Assert.Equal("迷路クリア", form.Label4.Text)
        Assert.False(form.Timer1.Enabled)
        Assert.True(form.MenuItem9.Enabled And form.MenuItem10.Enabled)
        Dim heading As Object = Field(form, "cam_hooko")
        ' Once the maze is cleared, a key no longer turns the camera.
        Press(form, Keys.Right)
        Assert.Equal(heading, Field(form, "cam_hooko"))
    End Sub

    <Fact>
    Public Sub TheCountdownShowsGameOverAtZero()
        Load(form, 1)
        Land(form)
        ' After Land the count drops at ticks 9, 19, 29 and so on, so 0 comes at tick 3599 = 9 +
        ' 10 * 359 while 1 still shows at 3598.
        Tick(form, 3598)
        Assert.Equal(" 1", form.Label1.Text)
        Assert.False(form.Label2.Visible)
        Tick(form)
        Assert.Equal(" 0", form.Label1.Text)
        Assert.True(form.Label2.Visible)
        Assert.Equal("GAME OVER", form.Label2.Text)
        Assert.False(form.Timer1.Enabled)
        Assert.True(form.MenuItem9.Enabled And form.MenuItem10.Enabled)
        Press(form, Keys.Up)
        ' After game over, Up leaves camp_dm_z at its start value 50.
        Assert.Equal(50.0F, Field(form, "camp_dm_z"))
    End Sub

    <Theory>
    <InlineData("10", 720)>
    <InlineData("10 9", 360)>
    Public Sub TimeModeSetsTheCountdownOfTheNextLoad(ByVal items As String, ByVal countdown As Integer)
        For Each item As String In items.Split(" "c)
            ' Items are clicked in order, so 10 then 9 ends at 360, and the last clicked item is
            ' the one checked.
            Click(If(item = "9", form.MenuItem9, form.MenuItem10))
        Next
        Assert.Equal(countdown = 360, form.MenuItem9.Checked)
        Assert.Equal(countdown = 720, form.MenuItem10.Checked)
        Load(form, 1)
        ' Str puts a leading space before a positive number, matching the label's " 360" form.
        Assert.Equal(Str(countdown), form.Label1.Text)
    End Sub

    <Fact>
    Public Sub PasswordSettingCancelledStartsNoTool()
        Dim before As Integer() = PasswordTools()
        ' Click answers the confirmation box with its Cancel button, found by its text.
        Assert.Equal({"確認"}, Click(form.MenuItem12, "Cancel"))
        Assert.Empty(PasswordToolsStartedSince(before))
    End Sub

    <Fact>
    Public Sub PasswordSettingConfirmedStartsTheToolAndTheGameGoesOn()
        Dim before As Integer() = PasswordTools()
        Assert.Equal({"確認"}, Click(form.MenuItem12))
        ' Assert.Single demands exactly one new tool process, which is then killed so it does not
        ' outlive the test.
        Process.GetProcessById(Assert.Single(PasswordToolsStartedSince(before))).Kill()
        Assert.False(form.IsDisposed)
        Assert.Equal("Maze Quick Box", form.Text)
    End Sub
End Class
