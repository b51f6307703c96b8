''' <summary>
''' One test for each thing a player does, through the game's own menus, timers and handlers,
''' then the rules those rest on. Each test runs on the game's window thread (UI.Run).
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Settings in the quoted, comma-separated form that VB's Write produces (#TRUE#/#FALSE# for
    ''' booleans); several tests start the game from it, and its "Ann" field is the name the start
    ''' test expects on the window.
    ''' </summary>
    Private Const FreshInfo As String = "#TRUE#,1,3,1,#TRUE#,500,#FALSE#,""Ann"",#FALSE#,#FALSE#,1,2,2,1,2,2,"
    ''' <summary>
    ''' The 25 values in order, so a board sorted into this string holds each value from 1 to 25
    ''' exactly once.
    ''' </summary>
    Private Const Identity As String = "1 2 3 4 5 6 7 8 9 10 11 12 13 14 15 16 17 18 19 20 21 22 23 24 25"

    ''' <summary>
    ''' Splits on single spaces and converts each piece, so "1 4 230" becomes {1, 4, 230}; a doubled
    ''' space would give an empty piece that CInt cannot convert.
    ''' </summary>
    Private Shared Function Numbers(ByVal Text As String) As Integer()
        Return Text.Split(" "c).Select(Function(N) CInt(N)).ToArray()
    End Function

    ''' <summary>Enter in a message box: it presses the button that has the focus.</summary>
    Private Shared ReadOnly PressEnter As Action(Of Form) = Sub(F As Form) CType(F.ActiveControl, Button).PerformClick()

    Private Shared Function Places() As String()
        ' Removes the quotes that Write puts around names, so the text 12,"Ann",0,"", splits into
        ' the fields 12, Ann, 0 and an empty one.
        Dim Fields() As String = File.ReadAllText(Path.Combine(Dir, "Data", "topscore.dat")).Replace("""", "").Split(","c)
        ' Pairs field 2P with field 2P+1 to give each place as "score name", so an empty place
        ' reads "0 " with a trailing space; the file must hold at least twenty fields.
        Return Enumerable.Range(0, 10).Select(Function(P) Fields(2 * P) & " " & Fields(2 * P + 1)).ToArray()
    End Function

    <Fact>
    Public Sub Start_ReadsTheSettingsWritesTheTrialMarkerAndShowsTheWindow()
        UI.Run(Sub() WithoutMarkers(Sub()
                                        ' The browser path is written as one quoted field and a
                                        ' comma, as Write leaves it, so the start reads it back
                                        ' into BrowserPath.
                                        File.WriteAllText(Path.Combine(Dir, "Data", "browser.dat"), """/usr/bin/true"",")
                                        Start(FreshInfo, Sub()
                                                             Assert.Equal("Ann", MainForm.lbl_PlayersName.Text)
                                                             Assert.Equal("25", MainForm.lbl_FreeGames.Text)
                                                             Assert.Equal(Color.SandyBrown, MainForm.BackColor)
                                                             Assert.Same(FrameForm.pic_GrayTileFrame.Image, MainForm.pic_Frame.Image)
                                                             ' Under the gray frame the free-games picture sits
                                                             ' at y 228; the frame colour test finds it at 230
                                                             ' under the blue one.
                                                             Assert.Equal(New Point(36, 228), MainForm.pic_FreeGames.Location)
                                                         End Sub)
                                        Assert.Equal("/usr/bin/true", BrowserPath)
                                        Assert.False(FirstGame)
                                        ' A start with no marker writes the trial marker and
                                        ' raises neither the reinstall nor the security flag.
                                        Assert.True(File.Exists("/Program Files/xTempFiles/MS-SSE-001.DAT"))
                                        Assert.False(Reinstalled Or SecurityAlert)
                                    End Sub))
    End Sub

    <Fact>
    Public Sub GameName_AsksAgainWhenTooLongAndAnEmptyNameBecomesUnknownPlayer()
        UI.Run(Sub()
                   PlayersName = ""
                   ' Three replies for the dialogs in turn, first an over-long name that is asked
                   ' for again, ending with an empty name; the count below shows that exactly
                   ' three dialogs appeared.
                   Answer("A Name Far Too Long|OK", "|OK", "OK")
                   Tick(MainForm.Timer_GameName)
                   Assert.Equal(3, Seen.Count)
                   ' An empty name is stored as "Unknown Player" rather than left empty, on the
                   ' label as well.
                   Assert.Equal("Unknown Player", PlayersName)
                   Assert.Equal("Unknown Player", MainForm.lbl_PlayersName.Text)
               End Sub)
    End Sub

    ' Also checks the shuffle rules
    <Fact>
    Public Sub RandomGame_CountsAFreeGameShufflesKeyAndTilesAndStartsTheClock()
        UI.Run(Sub()
                   NewGame(MainForm.mnu_Play_NewGame_Random)
                   ' One random game takes one free game off the count, here leaving 19.
                   Assert.Equal(19, FreeGames)
                   Assert.Equal("19", MainForm.lbl_FreeGames.Text)
                   ' Sorting each board must give 1 to 25 exactly once, so a shuffle may reorder
                   ' the values but never repeat or lose one.
                   Assert.Equal(Identity, String.Join(" ", Board("K").OrderBy(Function(V) V)))
                   Assert.Equal(Identity, String.Join(" ", Board("T").OrderBy(Function(V) V)))
                   ' Value 25 marks the black square; the array starts at 0, so BlackSquare 7 is
                   ' read at index 6.
                   Assert.Equal(25, Board("T")(BlackSquare - 1))
                   Assert.Same(MainForm.pic_Black.Image, Square(BlackSquare).Image)
                   Assert.True(MainForm.Timer_Display.Enabled)
                   ' refused while the game runs
                   Answer("OK")
                   ' A second random game while one runs only shows the "Game in Progress" notice;
                   ' its timer stays off and no free game is counted.
                   MainForm.mnu_Play_NewGame_Random.PerformClick()
                   Assert.Contains("Game in Progress", Seen(0))
                   Assert.False(MainForm.Timer_Random.Enabled)
                   Assert.Equal(19, FreeGames)
               End Sub)
    End Sub

    ' Also checks the tile set in use
    <Fact>
    Public Sub StandardGame_FromTheContextMenuShowsTheKeyInOrderFromTheChosenTileSet()
        UI.Run(Sub()
                   TileGraphics = 3
                   NewGame(MainForm.cMNU_StandardPuzzle)
                   Assert.Equal(Identity, String.Join(" ", Board("K")))
                   For N = 1 To 25
                       ' Key square N shows picture pic_(100+N), e.g. pic_107 for square 7, while
                       ' a tile square shows the picture named by its value in two digits, e.g.
                       ' value 7 gives pic_07; the black square is skipped because it shows
                       ' pic_Black.
                       Assert.Same(CType(Form_G_3.Controls("pic_" & (100 + N)), PictureBox).Image, Square(N, "pic_K_").Image)
                       If N <> BlackSquare Then Assert.Same(CType(Form_G_3.Controls("pic_" & Board("T")(N - 1).ToString("00")), PictureBox).Image, Square(N).Image)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub MoveTile_SlidesATileIntoTheBlackSquareCountsTheMoveAndPlaysTheTileSound()
        UI.Run(Sub()
                   NewGame(MainForm.mnu_Play_NewGame_Standard)
                   Dim Black As Integer = BlackSquare
                   ' Takes the square beside the black one in the same row: to its right when the
                   ' black square is in the first column (Mod 5 = 1), to its left otherwise, e.g.
                   ' black 11 gives tile 12 and black 14 gives tile 13.
                   Dim Tile As Integer = If(Black Mod 5 = 1, Black + 1, Black - 1)
                   Dim Before() As Integer = Board("T")
                   Dim Picture As Image = Square(Tile).Image
                   Click(Square(Tile))
                   Assert.Equal(Tile, BlackSquare)
                   Assert.Equal(1, Moves)
                   Assert.Equal("1", MainForm.lbl_Moves.Text)
                   ' The clicked square's value and picture now sit on the old black square, and
                   ' the clicked square shows the black picture.
                   Assert.Equal(Before(Tile - 1), Board("T")(Black - 1))
                   Assert.Same(Picture, Square(Black).Image)
                   Assert.Same(MainForm.pic_Black.Image, Square(Tile).Image)
                   ' The sound is read only once Timer_Move has stopped; with the tile sound at
                   ' its setting here the move plays move-tile-1.
                   WaitFor(Function() Not MainForm.Timer_Move.Enabled)
                   Assert.Equal(Path.Combine(Dir, "WAV", "move-tile-1.wav"), WAV_FileName)
               End Sub)
    End Sub

    ' Move rules: every square's handler and Do_pic_NN trade only with the four squares beside it
    <Fact>
    Public Sub EverySquare_MovesOnlyWhenTheBlackSquareIsBesideItWithoutWrappingRows()
        UI.Run(Sub()
                   NewGame(MainForm.mnu_Play_NewGame_Standard)
                   ' A key of 25 zeros equals no arrangement of the values 1 to 25, so none of the
                   ' 625 clicks below can complete the puzzle.
                   SetBoard("K", New Integer(24) {})
                   For Black = 1 To 25
                       For Tile = 1 To 25
                           Dim Values() As Integer = Numbers(Identity)
                           ' Puts 25 on the black square and that square's own value in the last
                           ' place, keeping a full 1 to 25 set; black 7 gives Values(6) = 25 and
                           ' Values(24) = 7, and black 25 leaves the values in order.
                           Values(Black - 1) = 25 : Values(24) = Black
                           SetBoard("T", Values)
                           BlackSquare = Black
                           Moves = 0
                           For N = 1 To 25
                               ' Every other square gets its own new 1x1 bitmap, so a swap can be
                               ' checked by object identity with Is.
                               Square(N).Image = If(N = Black, MainForm.pic_Black.Image, New Bitmap(1, 1))
                           Next
                           Dim Picture As Image = Square(Tile).Image
                           Click(Square(Tile))
                           ' Beside means one row apart (difference 5) or one column apart within
                           ' the same row: tiles 5 and 6 differ by 1 but lie in rows 0 and 1, so
                           ' no move; clicking the black square itself (difference 0) does nothing
                           ' either.
                           Dim Beside As Boolean = Math.Abs(Tile - Black) = 5 OrElse
                               (Math.Abs(Tile - Black) = 1 AndAlso (Tile - 1) \ 5 = (Black - 1) \ 5)
                           Dim Where As String = "tile " & Tile & ", black " & Black
                           If Beside Then
                               Assert.True(Tile = BlackSquare AndAlso Moves = 1, Where)
                               Assert.True(Board("T")(Black - 1) = Values(Tile - 1) AndAlso Board("T")(Tile - 1) = 25, Where)
                               Assert.True(Square(Black).Image Is Picture AndAlso Square(Tile).Image Is MainForm.pic_Black.Image, Where)
                           Else
                               ' A refused click must leave the black square, the move count and
                               ' every board value as they were.
                               Assert.True(Black = BlackSquare AndAlso Moves = 0 AndAlso Board("T").SequenceEqual(Values), Where)
                           End If
                       Next
                   Next
               End Sub)
    End Sub

    ' Move rules: no move after a surrender, a win, or the end of the trial
    <Fact>
    Public Sub NoTileMoves_AfterSurrenderWinOrTheEndOfTheTrial()
        UI.Run(Sub()
                   NewGame(MainForm.mnu_Play_NewGame_Standard)
                   Dim Tile As Integer = If(BlackSquare Mod 5 = 1, BlackSquare + 1, BlackSquare - 1)
                   For Each Stop_ As Action In {Sub() Surrender = True, Sub() Winner = True, Sub() FreeOver = True}
                       ' All three flags are cleared first so that each pass tests one stop alone.
                       Surrender = False : Winner = False : FreeOver = False
                       Stop_()
                       Click(Square(Tile))
                       Assert.Equal(0, Moves)
                   Next
                   ' FreeOver is still set from the last pass, so this move shows that a
                   ' registered copy plays on after the trial has ended.
                   RegisteredVersion = True
                   Click(Square(Tile))
                   Assert.Equal(1, Moves)
               End Sub)
    End Sub

    <Fact>
    Public Sub Win_StopsTheClockScoresUpdatesTheTopTenAndShowsTheWinner()
        UI.Run(Sub()
                   WinSound = 3 : TileSound = 1 : PlayersName = "Winner"
                   NewGame(MainForm.mnu_Play_NewGame_Standard)
                   Dim Values() As Integer = Numbers(Identity)
                   ' The board is in order except that squares 24 and 25 hold 25 and 24, with the
                   ' black square on 24; clicking square 25 slides tile 24 home and completes 1 to
                   ' 25.
                   Values(23) = 25 : Values(24) = 24
                   SetBoard("T", Values)
                   BlackSquare = 24
                   ' With 229 moves already counted, the winning click makes 230.
                   Moves = 229
                   Click(MainForm.pic_25)
                   Assert.True(Winner)
                   Assert.False(GameInProgress Or MainForm.Timer_Display.Enabled)
                   Assert.Equal(68, TotalBonus)
                   ' Score is moves less bonus: 230 - 68 = 162, the same rule that every bonus
                   ' table row below follows.
                   Assert.Equal(162, Score)
                   Assert.Equal("162 Winner", Places()(0))
                   ' The winner picture appears later than the win itself, so the labels are read
                   ' only once it shows.
                   WaitFor(Function() MainForm.pic_Winner.Visible)
                   Assert.Equal("68", MainForm.lbl_Bonus.Text)
                   Assert.Equal("162", MainForm.lbl_Score.Text)
                   ' WinSound 3 plays drum-roll.wav, and that file must exist in the WAV folder.
                   Assert.Equal(Path.Combine(Dir, "WAV", "drum-roll.wav"), WAV_FileName)
                   Assert.True(File.Exists(WAV_FileName))
                   Click(MainForm.pic_Winner)
                   Assert.False(MainForm.pic_Winner.Visible)
               End Sub)
    End Sub

    ' Win rules: the bonus tables read Level, minutes and moves
    <Fact>
    Public Sub Bonus_FollowsTheLevelTablesOfMinutesAndMoves()
        UI.Run(Sub()
                   ' Each row is level, minutes, moves, expected bonus and expected score, with
                   ' score = moves - bonus, e.g. 230 - 66 = 164; 601 moves at level 1, 501 at
                   ' level 2 and 401 at level 3 each earn no bonus.
                   For Each Row In {"1 4 230 66 164", "1 2 200 73 127", "1 30 601 0 601", "2 10 480 15 465", "2 20 501 0 501", "3 5 260 20 240", "3 10 401 0 401"}
                       Dim V() As Integer = Numbers(Row)
                       ' TimerBonus is zeroed for every row, so nothing from an earlier row or
                       ' test is carried into the result.
                       Level = V(0) : MinutesPlayed = V(1) : Moves = V(2) : TimerBonus = 0
                       Calculate_Total_Bonus()
                       Assert.Equal(Row, String.Join(" ", Level, MinutesPlayed, Moves, TotalBonus, Score))
                   Next
               End Sub)
    End Sub

    ' Win rules: the top-10 list
    <Fact>
    Public Sub TopTen_FillsAnEmptyListInsertsByScorePutsTiesBelowAndDropsTheTenth()
        UI.Run(Sub()
                   ResetScoresToZero()
                   ' Lower scores rank higher: 40, 50 and 60 are kept in that order with the empty
                   ' places after them, and the second 40 (D) goes below the first (B).
                   For Each Entry In {"50 A", "40 B", "60 C", "40 D"}
                       Score = CInt(Entry.Split(" "c)(0)) : PlayersName = Entry.Split(" "c)(1)
                       Top_10_Scores()
                   Next
                   Assert.Equal("40 B|40 D|50 A|60 C|0 ", String.Join("|", Places().Take(5)))
                   ' Six more entries bring the list to exactly ten filled places.
                   For N = 1 To 6
                       Score = 100 + N : PlayersName = "F" & N
                       Top_10_Scores()
                   Next
                   Score = 45 : PlayersName = "G"
                   ' 45 goes in third, between 40 D and 50 A, and the last of the ten, 106 F6,
                   ' drops out.
                   Top_10_Scores()
                   Assert.Equal("40 B|40 D|45 G|50 A|60 C|101 F1|102 F2|103 F3|104 F4|105 F5", String.Join("|", Places()))
                   Score = 200 : PlayersName = "H"
                   ' 200 is worse than every kept score, so the full list is left alone and 105 F5
                   ' stays tenth.
                   Top_10_Scores()
                   Assert.Equal("105 F5", Places()(9))
               End Sub)
    End Sub

    <Fact>
    Public Sub Clock_ShowsMinutesAndSecondsCountsMinutesAndStopsAtTheLevelLimit()
        UI.Run(Sub()
                   NewGame(MainForm.mnu_Play_NewGame_Standard)
                   ' seconds, minutes recorded before the tick, time shown, minutes after; 601 is a late
                   ' tick that missed the 600 second
                   For Each Row In {"545 9 09:05 9", "600 9 10:00 10", "601 9 10:00 10", "1740 28 29:00 29"}
                       Dim Parts() As String = Row.Split(" "c)
                       ' Waits until the clock is in the first 800 ms of a second, so the start
                       ' time computed from whole seconds and the tick fall in the same second and
                       ' the elapsed time is exact.
                       Do While Now.Millisecond > 800
                           Threading.Thread.Sleep(50)
                       Loop
                       NumTime = 1
                       MinutesPlayed = CInt(Parts(1))
                       ' TimeStarted is in whole seconds since midnight, so subtracting Parts(0)
                       ' makes exactly that many seconds pass, e.g. 545 shows 09:05.
                       TimeStarted = Int(Now.TimeOfDay.TotalSeconds) - CInt(Parts(0))
                       Tick(MainForm.Timer_Display)
                       Assert.Equal(Parts(2), MainForm.lbl_TimeDisplay.Text)
                       Assert.Equal(CInt(Parts(3)), MinutesPlayed)
                   Next
                   ' the Level 3 stop at 10 minutes and every level's at 30, from a late tick
                   For Each Row In {"3 601 9 10", "1 1801 29 30"}
                       Dim V() As Integer = Numbers(Row)
                       ' Each row is level, seconds elapsed, minutes before the tick and the
                       ' expected limit in minutes.
                       Level = V(0) : MinutesPlayed = V(2)
                       TimeStarted = Int(Now.TimeOfDay.TotalSeconds) - V(1)
                       ' The clock is turned back on because the previous row's limit stopped it.
                       MainForm.Timer_Display.Enabled = True
                       Answer("OK")
                       Tick(MainForm.Timer_Display)
                       ' Level 3 stops at 10 minutes and level 1 at 30; the notice names the
                       ' limit, the display rests at it and the clock stops.
                       Assert.Contains(V(3) & " Minute Timer", Seen.Last())
                       Assert.Equal(V(3) & ":00", MainForm.lbl_TimeDisplay.Text)
                       Assert.False(MainForm.Timer_Display.Enabled)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Surrender_AsksThenEndsTheGameAndGivesANoticeOutsideAGame()
        UI.Run(Sub()
                   ' Outside a game, Surrender only shows a notice.
                   Answer("OK")
                   MainForm.mnu_Play_Surrender.PerformClick()
                   Assert.Contains("Surrender Option", Seen(0))
                   NewGame(MainForm.mnu_Play_NewGame_Standard)
                   Answer("No")
                   MainForm.mnu_Play_Surrender.PerformClick()
                   Assert.True(GameInProgress)
                   For Each Item In {MainForm.mnu_Play_Surrender, MainForm.cMNU_Surrender}
                       ' Enter presses the focused button and the game goes on, so in both items'
                       ' dialogs the focused button is not the one that surrenders.
                       Answer(PressEnter)
                       Item.PerformClick()
                       Assert.True(GameInProgress)
                   Next
                   Answer("Yes")
                   MainForm.cMNU_Surrender.PerformClick()
                   Assert.False(GameInProgress Or MainForm.Timer_Display.Enabled)
                   Assert.True(Surrender)
                   ' Surrendering ends the game, stops the clock and resets the display.
                   Assert.Equal("00:00", MainForm.lbl_TimeDisplay.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Difficulty_SetsTheLevelAndTheMenuMarksIt()
        UI.Run(Sub()
                   MainForm.mnu_Play_Difficulty_2.PerformClick()
                   Assert.Equal(2, Level)
                   ' The check marks are set when the Difficulty menu is selected, not when an
                   ' item is clicked, so the menu is selected before they are read.
                   MainForm.mnu_Play_Difficulty.PerformSelect()
                   Assert.True(MainForm.mnu_Play_Difficulty_2.Checked And Not MainForm.mnu_Play_Difficulty_1.Checked)
               End Sub)
    End Sub

    ' Also checks the settings files: EndGame's order read back by Main's
    <Fact>
    Public Sub Exit_SavesTheSettingsThatTheNextStartReadsBack()
        UI.Run(Sub()
                   Dim Child As New Process()
                   ' Runs this test assembly in a process of its own under mono, with the data
                   ' folder and "exit" as arguments, because Exit ends the process that calls it.
                   Child.StartInfo = New ProcessStartInfo("mono", """" & GetType(GameTests).Assembly.Location & """ """ & Dir & """ exit") With {
                       .UseShellExecute = False, .RedirectStandardOutput = True}
                   Child.Start()
                   Dim Said As String = Child.StandardOutput.ReadToEnd()
                   Child.WaitForExit()
                   ' With ExitSound 2 the exit plays harp.wav, whose path the child prints; "still
                   ' running" never appears because the process ended inside the Exit click.
                   Assert.Contains("WAV/harp.wav", Said)
                   Assert.DoesNotContain("still running", Said)
                   Assert.Contains(",140,", File.ReadAllText(Path.Combine(Dir, "Data", "info.dat")))
                   Dim Info As String = File.ReadAllText(Path.Combine(Dir, "Data", "info.dat"))
                   ' Starting from the settings the child saved must bring back each value
                   ' ExitRunner set, which holds only while EndGame writes them in the order Main
                   ' reads.
                   Start(Info, Sub() Assert.Equal("Exit Tester", MainForm.lbl_PlayersName.Text))
                   Assert.Equal("7 3 4 2 /usr/bin/true", String.Join(" ", FreeGames, Level, TileGraphics, ExitSound, BrowserPath))
               End Sub)
    End Sub

    <Fact>
    Public Sub Sound_TurnsOffAndOnAndTheItemTextFollows()
        UI.Run(Sub()
                   MainForm.mnu_Options_ToggleSound.PerformClick()
                   Assert.False(Sound)
                   ' The item's text is set when the Options menu is selected, so it follows the
                   ' sound state only after that.
                   MainForm.mnu_Options.PerformSelect()
                   Assert.Equal("Turn Sound On", MainForm.mnu_Options_ToggleSound.Text)
                   MainForm.mnu_Options_ToggleSound.PerformClick()
                   Assert.True(Sound)
                   MainForm.mnu_Options.PerformSelect()
                   Assert.Equal("Turn Sound Off", MainForm.mnu_Options_ToggleSound.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Graphics_SetsTheTileSetWithTheNoticeForTheFirstARunningOrTheNextGame()
        UI.Run(Sub()
                   ' Choosing a tile set outside a game gives a notice mentioning the first game.
                   Answer("OK")
                   MainForm.mnu_Options_Graphics_2.PerformClick()
                   Dim Hidden As New List(Of String)
                   Answer(Sub(F As Form)
                              ' each choice lies on top where it stands, so it shows and takes the click
                              For N = 1 To 6
                                  Dim Choice As Control = F.Controls("rad_0" & N)
                                  ' Probes the middle of each choice, 5 pixels above its bottom
                                  ' edge; if another control answers at that point, the choice is
                                  ' recorded as hidden.
                                  If F.GetChildAtPoint(New Point(Choice.Left + Choice.Width \ 2, Choice.Bottom - 5)) IsNot Choice Then Hidden.Add(Choice.Name)
                              Next
                              CType(F.Controls("rad_05"), RadioButton).Checked = True
                              Press(F, "OK")
                          End Sub, "OK")
                   MainForm.mnu_Options_Graphics_Examples.PerformClick()
                   Assert.Empty(Hidden)
                   Assert.Equal(5, TileGraphics)
                   NewGame(MainForm.mnu_Play_NewGame_Standard)
                   Answer("OK")
                   ' During a game the choice is still taken at once, with a "Game in Progress"
                   ' notice.
                   MainForm.mnu_Options_Graphics_6.PerformClick()
                   Assert.Equal(6, TileGraphics)
                   ' Each title is the text before the colon: the first notice, the examples
                   ' dialog, the notice after its OK, then the running-game notice.
                   Assert.Equal({"Game Inactive", "Select Game Tile Backgrounds", "Game Inactive", "Game in Progress"}, Seen.Select(Function(S) S.Split(":"c)(0)))
                   Assert.Contains("first game", Seen(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub FrameColor_SwapsTheFramePictures()
        UI.Run(Sub()
                   MainForm.mnu_Options_FrameColor_Gray.PerformClick()
                   Assert.Equal(2, FrameColor)
                   Assert.Same(FrameForm.pic_GrayKeyFrame.Image, MainForm.pic_KeyFrame.Image)
                   MainForm.mnu_Options_FrameColor_Blue.PerformClick()
                   Assert.Equal(1, FrameColor)
                   Assert.Same(FrameForm.pic_BlueTileFrame.Image, MainForm.pic_Frame.Image)
                   ' Under the blue frame the free-games picture is at y 230, two pixels lower
                   ' than under gray.
                   Assert.Equal(New Point(36, 230), MainForm.pic_FreeGames.Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub Background_DefaultColourOrTextureShowsOnTheWindow()
        UI.Run(Sub()
                   Answer(Sub(F As Form)
                              ' Find with True searches nested containers as well, so the choice
                              ' is found wherever it sits on the dialog.
                              CType(F.Controls.Find("rad_07", True)(0), RadioButton).Checked = True
                              Press(F, "OK")
                          End Sub)
                   MainForm.mnu_Options_Background_Colors.PerformClick()
                   ' A colour choice sets BackColor and puts Background back to 0.
                   Assert.Equal(Color.SteelBlue, MainForm.BackColor)
                   Assert.Equal(0, Background)
                   Answer(Sub(F As Form)
                              CType(F.Controls.Find("rad_10", True)(0), RadioButton).Checked = True
                              Press(F, "OK")
                          End Sub)
                   MainForm.mnu_Options_Background_Textures.PerformClick()
                   Assert.Equal(10, Background)
                   ' A texture sets Background to its number and clears BackgroundColor, so a
                   ' colour and a texture never hold together.
                   Assert.Equal(0, BackgroundColor)
                   Assert.Same(BackgroundForm.pic_Background_10.Image, MainForm.BackgroundImage)
                   MainForm.mnu_Options_Background_Default.PerformClick()
                   ' Default shows texture 01.
                   Assert.Same(BackgroundForm.pic_Background_01.Image, MainForm.BackgroundImage)
               End Sub)
    End Sub

    <Fact>
    Public Sub SoundChoices_AreMarkedInTheirMenusAndTheTestItemsPlayThem()
        UI.Run(Sub()
                   MainForm.mnu_Options_TileSound_Loud.PerformClick()
                   MainForm.mnu_Options_WinSound_Fanfare.PerformClick()
                   MainForm.mnu_Options_ExitSound_ThankYou.PerformClick()
                   MainForm.mnu_Options_Top10Sound_None.PerformClick()
                   ' The chosen items give Loud 3 for tile, Fanfare 4 for win, Thank You 3 for
                   ' exit and None 1 for top 10.
                   Assert.Equal("3 4 3 1", String.Join(" ", TileSound, WinSound, ExitSound, Top10Sound))
                   For Each Menu In {MainForm.mnu_Options_TileSound, MainForm.mnu_Options_WinSound, MainForm.mnu_Options_ExitSound, MainForm.mnu_Options_Top10Sound}
                       ' As with Difficulty, the marks are set only when each sound menu is
                       ' selected.
                       Menu.PerformSelect()
                   Next
                   Assert.True(MainForm.mnu_Options_TileSound_Loud.Checked And MainForm.mnu_Options_WinSound_Fanfare.Checked And
                               MainForm.mnu_Options_ExitSound_ThankYou.Checked And MainForm.mnu_Options_Top10Sound_None.Checked)
                   Dim Tests() As MenuItem = {MainForm.mnu_Options_TileSound_TestLoud, MainForm.mnu_Options_WinSound_TestClapping,
                                              MainForm.mnu_Options_ExitSound_TestHarp, MainForm.mnu_Options_Top10Sound_TestDefault}
                   Dim Sounds() As String = {"move-tile-2", "clap", "harp", "top-10"}
                   For N = 0 To 3
                       ' Each test item plays the file for the sound it names from the WAV folder,
                       ' e.g. Test Loud plays move-tile-2.
                       Tests(N).PerformClick()
                       Assert.Equal(Path.Combine(Dir, "WAV", Sounds(N) & ".wav"), WAV_FileName)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangeGameName_TakesANewNameAndKeepsTheOldOneOnAnEmptyAnswer()
        UI.Run(Sub()
                   Answer("New Name|OK")
                   MainForm.mnu_Scores_GameName.PerformClick()
                   Assert.Equal("New Name", MainForm.lbl_PlayersName.Text)
                   ' An empty answer leaves the name as it was.
                   Answer("|OK")
                   MainForm.mnu_Scores_GameName.PerformClick()
                   Assert.Equal("New Name", PlayersName)
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewTopTen_ListsThePlacesOfTheScoresFile()
        UI.Run(Sub()
                   ' Two filled places and eight empty ones, each a score followed by a quoted
                   ' name.
                   File.WriteAllText(Path.Combine(Dir, "Data", "topscore.dat"), "12,""Ann"",30,""Bob""," & String.Concat(Enumerable.Repeat("0,"""",", 8)))
                   Dim Shown As New List(Of String)
                   Answer(Sub(F As Form)
                              Shown.AddRange(CType(F.Controls("lst_Scores"), ListBox).Items.Cast(Of String))
                              Press(F, "Close")
                          End Sub)
                   MainForm.mnu_Scores_View.PerformClick()
                   Assert.Equal(10, Shown.Count)
                   ' The score is padded to five characters, so "01." is followed by two spaces, "
                   ' 12", two spaces and the name; a zero score shows only the place, as in "03.".
                   Assert.Equal("01.     12  Ann", Shown(0))
                   Assert.Equal("02.     30  Bob", Shown(1))
                   Assert.Equal("03.", Shown(2))
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetTopTen_AsksThenWritesTenEmptyPlaces()
        UI.Run(Sub()
                   Dim Scores As String = Path.Combine(Dir, "Data", "topscore.dat")
                   File.WriteAllText(Scores, "12,""Ann""," & String.Concat(Enumerable.Repeat("0,"""",", 9)))
                   ' Neither No nor Enter changes the file, so the focused button is not the one
                   ' that resets.
                   For Each Reply As Object In {"No", PressEnter}
                       Answer(Reply)
                       MainForm.mnu_Scores_Reset.PerformClick()
                       Assert.Equal("12 Ann", Places()(0))
                   Next
                   Answer("Yes")
                   MainForm.mnu_Scores_Reset.PerformClick()
                   ' Yes rewrites the file with ten zero scores and empty names, in Write's form.
                   Assert.Equal(String.Concat(Enumerable.Repeat("0,"""",", 10)), File.ReadAllText(Scores))
               End Sub)
    End Sub

    <Fact>
    Public Sub BrowserSetup_RefusesAnEmptyPathAndSetsTheBrowser()
        UI.Run(Sub()
                   ' An empty path gets the "Browser Setup" notice and the dialog stays open for
                   ' the second entry.
                   Answer("|OK", "OK", "/usr/bin/browser|OK")
                   MainForm.mnu_Internet_BrowserSetup.PerformClick()
                   Assert.Contains("Browser Setup", Seen(1))
                   Assert.Equal("/usr/bin/browser", BrowserPath)
               End Sub)
    End Sub

    <Fact>
    Public Sub WebPages_StartTheBrowserWithTheAddressOrShowTheBrowserAlert()
        UI.Run(Sub()
                   ' Without a working browser set, a web item shows the Browser Alert naming the
                   ' page it wanted.
                   Answer("OK")
                   MainForm.mnu_Internet_SupportInfo.PerformClick()
                   Assert.Contains("Browser Alert", Seen(0))
                   Assert.Contains("support.html", Seen(0))
                   Dim Visited As String = Path.Combine(Dir, "visited")
                   BrowserPath = Path.Combine(Dir, "browser")
                   ' A shell script that appends its first argument to a file acts as the browser,
                   ' so each address it is started with is recorded.
                   File.WriteAllText(BrowserPath, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & Visited & """" & vbLf)
                   Process.Start("chmod", "+x " & BrowserPath).WaitForExit()
                   MainForm.mnu_Internet_VisitWebsite.PerformClick()
                   ' OnClick is protected, so the logo's click is raised by name.
                   Raise(MainForm.pic_KeyFrameLogo, "OnClick", EventArgs.Empty)
                   ' The browser runs in processes of its own, so the test waits until both
                   ' addresses are written.
                   WaitFor(Function() File.Exists(Visited) AndAlso File.ReadAllLines(Visited).Length = 2)
                   Assert.Equal({"http://www.puzzlevendor.example/index.html", "http://www.puzzlevendor.example/"}, File.ReadAllLines(Visited))
               End Sub)
    End Sub

    <Fact>
    Public Sub KeyID_TellsAnEmptyFieldRefusesTheKeyAndTheCopyStaysUnregistered()
        UI.Run(Sub()
                   ' Replies in turn: OK with both fields empty, the notice, then a name and Key
                   ' ID with OK, the refusal, and Cancel.
                   Answer(Sub(F As Form) Press(F, "OK"), "OK",
                          Sub(F As Form)
                              F.Controls("txt_Name").Text = "Some Body"
                              F.Controls("txt_KeyID").Text = "1234-5678"
                              Press(F, "OK")
                          End Sub, "OK", Sub(F As Form) Press(F, "Cancel"))
                   MainForm.mnu_Help_RegistrationInfo_KeyID.PerformClick()
                   Assert.Contains("Please enter both", Seen(1))
                   Assert.Contains("not valid", Seen(3))
                   Assert.False(RegisteredVersion)
                   ' The refused key leaves the copy unregistered: the free-games label still
                   ' shows and no registration.dat is written.
                   Assert.True(MainForm.lbl_FreeGames.Visible)
                   Assert.False(File.Exists(Path.Combine(Dir, "Data", "registration.dat")))
               End Sub)
    End Sub

    ' The help file beside the program is opened (its stand-in prints its own path)
    <Fact>
    Public Sub HelpContents_OpensTheHelpFileBesideTheProgram()
        UI.Run(Sub()
                   Dim Child As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(GameTests).Assembly.Location & """ """ & Dir & """ help") With {
                       .UseShellExecute = False, .RedirectStandardOutput = True})
                   Dim Said As String = Child.StandardOutput.ReadToEnd()
                   Child.WaitForExit()
                   ' The file sought is Help/Quick Action Help.chm under the program's base
                   ' folder, not under the data folder the child made its working directory.
                   Assert.Equal("help: " & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help", "Quick Action Help.chm"), Said.Trim())
               End Sub)
    End Sub

    <Fact>
    Public Sub About_ShowsTheUnregisteredText()
        UI.Run(Sub()
                   ' The About window is shut with its Close button once its text is recorded.
                   Answer(Sub(F As Form) Press(F, "Close"))
                   MainForm.mnu_Help_About.PerformClick()
                   Assert.Contains("Non-Registered Software", Seen(0))
                   Assert.Contains("Reminder:", Seen(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub Trial_TheLastFreeGameEndsTheTrialAndNoGameStartsAfterIt()
        UI.Run(Sub()
                   FreeGames = 1
                   ' Starting the last free game brings the count shown to 0.
                   NewGame(MainForm.mnu_Play_NewGame_Random)
                   Assert.Equal("0", MainForm.lbl_FreeGames.Text)
                   ' The game flag is cleared so the next New Game is judged on the trial alone
                   ' rather than refused as a running game.
                   GameInProgress = False
                   Answer("No")
                   MainForm.mnu_Play_NewGame_Standard.PerformClick()
                   ' The refusal comes through Timer_Standard, so the checks wait until it has
                   ' stopped.
                   WaitFor(Function() Not MainForm.Timer_Standard.Enabled)
                   Assert.True(FreeOver)
                   Assert.False(GameInProgress)
                   Assert.Contains("Time to Register", Seen(0))
                   Answer("No")
                   MainForm.mnu_Play_NewGame_Random.PerformClick()
                   WaitFor(Function() Not MainForm.Timer_Random.Enabled)
                   ' The second attempt adds exactly one more Time to Register notice and starts
                   ' nothing.
                   Assert.Equal(2, Seen.Count)
                   Assert.Contains("Time to Register", Seen(1))
                   Assert.False(GameInProgress)
               End Sub)
    End Sub

    ' Trial rules: a reinstall, or a missing marker later on, raises the alert and blocks play
    <Fact>
    Public Sub Trial_AReinstallOrAMissingMarkerRaisesTheSecurityAlertAndBlocksNewGames()
        UI.Run(Sub() WithoutMarkers(Sub()
                                        Start(FreshInfo, Sub() Assert.False(MainForm.Timer_Reinstalled.Enabled))
                                        ' The second start with the same settings finds the marker
                                        ' the first one wrote and is taken as a reinstall.
                                        Start(FreshInfo, Sub() Assert.True(MainForm.Timer_Reinstalled.Enabled))
                                        Assert.True(Reinstalled)
                                        Answer("OK")
                                        Tick(MainForm.Timer_Reinstalled)
                                        Assert.Contains("reinstalled", Seen.Last())
                                        MainForm.mnu_Play_NewGame_Random.PerformClick()
                                        ' While the reinstall flag is set, a random game's timer
                                        ' never starts.
                                        Assert.False(MainForm.Timer_Random.Enabled)
                                        Directory.Delete("/Program Files/xTempFiles", True)
                                        ' With the marker folder gone and the field before 500
                                        ' changed from #TRUE# to #FALSE#, the start raises the
                                        ' security alert instead.
                                        Start(FreshInfo.Replace("#TRUE#,500", "#FALSE#,500"), Sub() Assert.True(MainForm.Timer_SecurityAlert.Enabled))
                                        Assert.True(SecurityAlert)
                                        ' The context menu's standard game is refused in the same
                                        ' way.
                                        MainForm.cMNU_StandardPuzzle.PerformClick()
                                        Assert.False(MainForm.Timer_Standard.Enabled)
                                    End Sub))
    End Sub

End Class
