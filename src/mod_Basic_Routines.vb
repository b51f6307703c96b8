Option Explicit On 

''' <summary>
''' Shared game routines. They read and write the module-level game state and the controls on
''' MainForm directly, so they assume MainForm and those fields already exist.
''' </summary>
Module mod_Basic_Routines

    ''' <summary>
    ''' Sets every per-game counter, string and flag back to its starting value before a new game
    ''' begins. Level, PlayersName and GameInProgress are not touched here, so they carry over from
    ''' one game to the next.
    ''' </summary>
    Public Sub Reset_Variables()
        BlackSquare = 0           ' keeps track of square position of the hidden square
        Bonus = 0                 ' total amount of bonus earned 
        MinutesPlayed = 0           ' total elapsed time played
        Moves = 0                 ' number of moves it takes to arrange random tiles
        MovesBonus = 0            ' number of moves earned
        Score = 0                 ' number of moves to expose Tux
        strAllKeys = ""           ' keeps track of the numbers on the keys
        strAllTiles = ""          ' keeps track of the numbers on the tiles
        SqTemp1 = "0"           ' used for swapping the hidden square 
        SqTemp2 = "0"           ' used for swapping the hidden square
        Surrender = False         ' state of the surrender button
        SwapTiles = False         ' indicates that the randomizing of tiles is still in progress
        TimerBonus = 0            ' number of elapsed moments
        TotalBonus = 0            ' total earned bonus
        Winner = False            ' end of game indicator
        ThisHr = ""               ' elapsed time - hours
        ThisMin = ""              ' elapsed time - minutes
        ThisSec = ""              ' elapsed time - seconds
        NumTime = 0               ' elapsed length of time 
        NumHr = 0                 ' elapsed length of time - hours
        NumMin = 0                ' elapsed length of time - minutes
        NumSec = 0                ' elapsed length of time - seconds
        ElapsedTime = 0           ' total elapsed time
        TimeStarted = 0           ' time when game begins
        TimeNow = 0               ' time right now
    End Sub

    ''' <summary>
    ''' Forces an immediate repaint of the game panel, the status labels, the 25 playing tiles and
    ''' the 25 key tiles. Control.Refresh redraws at once instead of waiting for the message loop,
    ''' so the form is current before a modal message box or a browser launch takes focus.
    ''' </summary>
    Public Sub Screen_Refresh()

        'refresh the screen
        MainForm.pic_GamePanel.Refresh()
        MainForm.lbl_PlayersName.Refresh()
        MainForm.lbl_TimeDisplay.Refresh()
        MainForm.lbl_Moves.Refresh()
        MainForm.lbl_Bonus.Refresh()
        MainForm.lbl_Score.Refresh()
        MainForm.pic_Frame.Refresh()
        ' The playing board is 25 tiles, pic_01 to pic_25, laid out as a 5 x 5 grid. Any tile
        ' added to the form must also be added here, or it will not repaint.
        MainForm.pic_01.Refresh()
        MainForm.pic_02.Refresh()
        MainForm.pic_03.Refresh()
        MainForm.pic_04.Refresh()
        MainForm.pic_05.Refresh()
        MainForm.pic_06.Refresh()
        MainForm.pic_07.Refresh()
        MainForm.pic_08.Refresh()
        MainForm.pic_09.Refresh()
        MainForm.pic_10.Refresh()
        MainForm.pic_11.Refresh()
        MainForm.pic_12.Refresh()
        MainForm.pic_13.Refresh()
        MainForm.pic_14.Refresh()
        MainForm.pic_15.Refresh()
        MainForm.pic_16.Refresh()
        MainForm.pic_17.Refresh()
        MainForm.pic_18.Refresh()
        MainForm.pic_19.Refresh()
        MainForm.pic_20.Refresh()
        MainForm.pic_21.Refresh()
        MainForm.pic_22.Refresh()
        MainForm.pic_23.Refresh()
        MainForm.pic_24.Refresh()
        MainForm.pic_25.Refresh()
        MainForm.pic_Winner.Refresh()
        MainForm.pic_KeyFrameMoment.Refresh()
        MainForm.pic_KeyFrameLogo.Refresh()
        MainForm.pic_KeyFrame.Refresh()
        ' The key picture is 25 tiles, pic_K_01 to pic_K_25, matching the playing tiles one for
        ' one.
        MainForm.pic_K_01.Refresh()
        MainForm.pic_K_02.Refresh()
        MainForm.pic_K_03.Refresh()
        MainForm.pic_K_04.Refresh()
        MainForm.pic_K_05.Refresh()
        MainForm.pic_K_06.Refresh()
        MainForm.pic_K_07.Refresh()
        MainForm.pic_K_08.Refresh()
        MainForm.pic_K_09.Refresh()
        MainForm.pic_K_10.Refresh()
        MainForm.pic_K_11.Refresh()
        MainForm.pic_K_12.Refresh()
        MainForm.pic_K_13.Refresh()
        MainForm.pic_K_14.Refresh()
        MainForm.pic_K_15.Refresh()
        MainForm.pic_K_16.Refresh()
        MainForm.pic_K_17.Refresh()
        MainForm.pic_K_18.Refresh()
        MainForm.pic_K_19.Refresh()
        MainForm.pic_K_20.Refresh()
        MainForm.pic_K_21.Refresh()
        MainForm.pic_K_22.Refresh()
        MainForm.pic_K_23.Refresh()
        MainForm.pic_K_24.Refresh()
        MainForm.pic_K_25.Refresh()

    End Sub

    ''' <summary>
    ''' Runs after a move. It declares a win only when all 25 key values equal the 25 tile values in
    ''' the same positions. On a win it stops the clock, works out the bonus and updates the saved
    ''' top-ten list.
    ''' </summary>
    Public Sub Check_for_Win()
        ' if the pattern of the keys matches the pattern of the tiles
        ' the tiles have been solved!

        ' tell Timer_Move routine that a Win check has occurred
        MainForm.Timer_Move.Enabled = True

        ' Each position is compared in turn, and the first mismatch leaves the sub at once.
        ' Timer_Move has already been enabled above, so it runs after every check, whether or not
        ' the puzzle is solved.
        If K01 <> T01 Then Exit Sub
        If K02 <> T02 Then Exit Sub
        If K03 <> T03 Then Exit Sub
        If K04 <> T04 Then Exit Sub
        If K05 <> T05 Then Exit Sub
        If K06 <> T06 Then Exit Sub
        If K07 <> T07 Then Exit Sub
        If K08 <> T08 Then Exit Sub
        If K09 <> T09 Then Exit Sub
        If K10 <> T10 Then Exit Sub
        If K11 <> T11 Then Exit Sub
        If K12 <> T12 Then Exit Sub
        If K13 <> T13 Then Exit Sub
        If K14 <> T14 Then Exit Sub
        If K15 <> T15 Then Exit Sub
        If K16 <> T16 Then Exit Sub
        If K17 <> T17 Then Exit Sub
        If K18 <> T18 Then Exit Sub
        If K19 <> T19 Then Exit Sub
        If K20 <> T20 Then Exit Sub
        If K21 <> T21 Then Exit Sub
        If K22 <> T22 Then Exit Sub
        If K23 <> T23 Then Exit Sub
        If K24 <> T24 Then Exit Sub
        If K25 <> T25 Then Exit Sub

        ' Only reached when all 25 pairs match.
        Winner = True
        GameInProgress = False
        ' The display timer stops before the bonus is calculated, so the time shown to the player
        ' stays fixed at the winning moment.
        MainForm.Timer_Display.Enabled = False

        ' Calculate Bonus on Winning Game
        Calculate_Total_Bonus()

        ' Prepare Top 10 List
        Top_10_Scores()

    End Sub

    ''' <summary>
    ''' Bonus and final score for a won game. The order matters: both partial bonuses must exist
    ''' before they are added together, and Score must be set before Top_10_Scores reads it.
    ''' </summary>
    Public Sub Calculate_Total_Bonus()
        ' Example at level 1, with 4 minutes and 230 moves: TimerBonus = 26 and MovesBonus = 40,
        ' so TotalBonus = 66 and Score = 230 - 66 = 164. A lower score is better.
        Calculate_Time_Bonus()
        Calculate_Moves_Bonus()

        ' Total Bonus 
        TotalBonus = TimerBonus + MovesBonus

        ' adjust Score based on Bonus earned
        Score = Moves - TotalBonus
    End Sub


    ''' <summary>
    ''' Time bonus by whole minutes played. The maximum depends on Level: 28 for level 1, 18 for
    ''' level 2 and 8 for any other level. It drops by one for each minute after the second.
    ''' </summary>
    Public Sub Calculate_Time_Bonus()
        ' Level 1 follows bonus = 31 - minutes for 3 to 29 minutes, for example 10 minutes gives
        ' 21. At 2 minutes or less the bonus is capped at 28.
        If Level = 1 Then
            ' calculate time - level 1!
            Select Case MinutesPlayed
                ' Case <= 2 also catches zero minutes, so a game finished in under a minute earns
                ' the full bonus.
                Case <= 2
                    TimerBonus = 28
                Case 3
                    TimerBonus = 27
                Case 4
                    TimerBonus = 26
                Case 5
                    TimerBonus = 25
                Case 6
                    TimerBonus = 24
                Case 7
                    TimerBonus = 23
                Case 8
                    TimerBonus = 22
                Case 9
                    TimerBonus = 21
                Case 10
                    TimerBonus = 20
                Case 11
                    TimerBonus = 19
                Case 12
                    TimerBonus = 18
                Case 13
                    TimerBonus = 17
                Case 14
                    TimerBonus = 16
                Case 15
                    TimerBonus = 15
                Case 16
                    TimerBonus = 14
                Case 17
                    TimerBonus = 13
                Case 18
                    TimerBonus = 12
                Case 19
                    TimerBonus = 11
                Case 20
                    TimerBonus = 10
                Case 21
                    TimerBonus = 9
                Case 22
                    TimerBonus = 8
                Case 23
                    TimerBonus = 7
                Case 24
                    TimerBonus = 6
                Case 25
                    TimerBonus = 5
                Case 26
                    TimerBonus = 4
                Case 27
                    TimerBonus = 3
                Case 28
                    TimerBonus = 2
                Case 29
                    TimerBonus = 1
                ' From 30 minutes on, level 1 earns no time bonus.
                Case Else
                    TimerBonus = 0
            End Select

        ElseIf Level = 2 Then
            ' calculate time - level 2!
            Select Case MinutesPlayed
                ' Level 2 follows bonus = 21 - minutes for 3 to 19 minutes, for example 10 minutes
                ' gives 11. It is 0 from 20 minutes on.
                Case <= 2
                    TimerBonus = 18
                Case 3
                    TimerBonus = 17
                Case 4
                    TimerBonus = 16
                Case 5
                    TimerBonus = 15
                Case 6
                    TimerBonus = 14
                Case 7
                    TimerBonus = 13
                Case 8
                    TimerBonus = 12
                Case 9
                    TimerBonus = 11
                Case 10
                    TimerBonus = 10
                Case 11
                    TimerBonus = 9
                Case 12
                    TimerBonus = 8
                Case 13
                    TimerBonus = 7
                Case 14
                    TimerBonus = 6
                Case 15
                    TimerBonus = 5
                Case 16
                    TimerBonus = 4
                Case 17
                    TimerBonus = 3
                Case 18
                    TimerBonus = 2
                Case 19
                    TimerBonus = 1
                Case Else
                    TimerBonus = 0
            End Select
        Else
            ' calculate time - level 3!
            Select Case MinutesPlayed
                ' Any Level other than 1 or 2 uses this table. It follows bonus = 11 - minutes for
                ' 3 to 9 minutes, for example 5 minutes gives 6.
                Case <= 2
                    TimerBonus = 8
                Case 3
                    TimerBonus = 7
                Case 4
                    TimerBonus = 6
                Case 5
                    TimerBonus = 5
                Case 6
                    TimerBonus = 4
                Case 7
                    TimerBonus = 3
                Case 8
                    TimerBonus = 2
                Case 9
                    TimerBonus = 1
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Moves bonus in bands of 50 moves. The first band is 200 moves or fewer, and each later band
    ''' is worth 5 less. The starting value is 45 for level 1, 35 for level 2 and 25 for any other
    ''' level.
    ''' </summary>
    Public Sub Calculate_Moves_Bonus()
        If Level = 1 Then
            ' calculate moves - level 1!
            Select Case Moves
                ' Band edges are inclusive. Exactly 200 moves earns 45 and 201 earns 40. At level
                ' 1, 600 moves still earns 5.
                Case <= 200
                    MovesBonus = 45
                Case 201 To 250
                    MovesBonus = 40
                Case 251 To 300
                    MovesBonus = 35
                Case 301 To 350
                    MovesBonus = 30
                Case 351 To 400
                    MovesBonus = 25
                Case 401 To 450
                    MovesBonus = 20
                Case 451 To 500
                    MovesBonus = 15
                Case 501 To 550
                    MovesBonus = 10
                Case 551 To 600
                    MovesBonus = 5
                ' More than 600 moves at level 1 earns no moves bonus.
                Case Else
                    MovesBonus = 0
            End Select
        ElseIf Level = 2 Then
            ' calculate moves - level 2!
            Select Case Moves
                ' Level 2 drops to 0 after 500 moves, for example 480 moves earns 5.
                Case <= 200
                    MovesBonus = 35
                Case 201 To 250
                    MovesBonus = 30
                Case 251 To 300
                    MovesBonus = 25
                Case 301 To 350
                    MovesBonus = 20
                Case 351 To 400
                    MovesBonus = 15
                Case 401 To 450
                    MovesBonus = 10
                Case 451 To 500
                    MovesBonus = 5
                Case Else
                    MovesBonus = 0
            End Select
        Else
            ' calculate moves - level 3!
            Select Case Moves
                ' Other levels drop to 0 after 400 moves, for example 260 moves earns 15.
                Case <= 200
                    MovesBonus = 25
                Case 201 To 250
                    MovesBonus = 20
                Case 251 To 300
                    MovesBonus = 15
                Case 301 To 350
                    MovesBonus = 10
                Case 351 To 400
                    MovesBonus = 5
                Case Else
                    MovesBonus = 0
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Writes ten empty places to topscore.dat as alternating score and name fields.
    ''' OpenMode.Output creates the file if it is missing and truncates it if it exists. A score of
    ''' 0 is the marker that Top_10_Scores reads as an empty place, so this layout and that marker
    ''' must stay in step with the reader. File number 1 must not already be open when this runs.
    ''' </summary>
    Public Sub ResetScoresToZero()
        ' open the file and choose mode
        ' if file does not yet exist, it will be created
        '-------------------------------------------------------------
        ' if file exists, open and overwrite with zero values
        '-------------------------------------------------------------

        ' OPEN file 
        FileOpen(1, strPath & "\Data\topscore.dat", OpenMode.Output)

        ' Write to file - scores, player name
        '----------------------------------------------------------------------
        ' first place Score
        Write(1, 0)
        ' first place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' second place Score 
        Write(1, 0)
        ' second place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' third place Score 
        Write(1, 0)
        ' third place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' fourth place Score 
        Write(1, 0)
        ' fourth place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' fifth place Score 
        Write(1, 0)
        ' fifth place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' sixth place Score 
        Write(1, 0)
        ' sixth place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' seventh place Score 
        Write(1, 0)
        ' seventh place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' eighth place Score 
        Write(1, 0)
        ' eighth place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' ninth place Score 
        Write(1, 0)
        ' ninth place Player Name 
        Write(1, "")
        '-----------------------------------------------------------------------
        ' tenth place Score 
        Write(1, 0)
        ' tenth place Player Name 
        Write(1, "")
        '----------------------------------------------------------------------

        ' CLOSE the file
        FileClose(1)

    End Sub

    ' ***********************************************************
    ' This routine calculates the top ten best scores and saves
    ' them in the newly created and updated "topscore.dat" file.
    ' At the end of a winning game, it will notice if the latest 
    ' formed better score than the score that was in the 1st thru 
    ' 10th place and / or both. It will then insert (bump) the 
    ' best new score over and push the bumped score down the list
    ' into folded into the next lower score and so on and so forth.
    ' End result is a list consisting of the best 10 scores.
    '------------------------------------------------------------
    Public Sub Top_10_Scores()
        ' read file and get the current scores for comparison
        ' CURRENT VALUES - variable names prefaced with "c" (for "current")
        Dim c1stscore As Double, c1stname As String, c2ndscore As Double, c2ndname As String
        ' Scores are read as Double. The comparisons below mix these values with Score.
        Dim c3rdscore As Double, c3rdname As String, c4thscore As Double, c4thname As String
        Dim c5thscore As Double, c5thname As String, c6thscore As Double, c6thname As String
        Dim c7thscore As Double, c7thname As String, c8thscore As Double, c8thname As String
        Dim c9thscore As Double, c9thname As String, c10thscore As Double, c10thname As String

        ' FIRST: OPEN file "topscore.dat" and store current scores into variables
        FileOpen(1, strPath & "/Data/topscore.dat", OpenMode.Input)

        ' first place score and name (read file for current scores in the file)
        Input(1, c1stscore)
        ' The read order must match the write order exactly: score, then name, for places 1 to 10.
        ' The file has to hold all twenty fields, as written by ResetScoresToZero or by this sub.
        ' Input past the end of the file raises an error before anything is rewritten.
        Input(1, c1stname)
        ' second place score and name 
        Input(1, c2ndscore)
        Input(1, c2ndname)
        ' third place score and name 
        Input(1, c3rdscore)
        Input(1, c3rdname)
        ' fourth place score and name 
        Input(1, c4thscore)
        Input(1, c4thname)
        ' fifth place score and name 
        Input(1, c5thscore)
        Input(1, c5thname)
        ' sixth place score and name 
        Input(1, c6thscore)
        Input(1, c6thname)
        ' seventh place score and name 
        Input(1, c7thscore)
        Input(1, c7thname)
        ' eighth place score and name 
        Input(1, c8thscore)
        Input(1, c8thname)
        ' ninth place score and name 
        Input(1, c9thscore)
        Input(1, c9thname)
        ' tenth place score and name 
        Input(1, c10thscore)
        ' All ten places are now in memory. The file is closed before it is reopened for output
        ' under file number 2, and the output open truncates it.
        Input(1, c10thname)

        ' CLOSE the file 
        FileClose(1)

        '***********************************************************
        '***********************************************************

        ' read and store the current (new) scores in a file 

        ' OPEN file 
        FileOpen(2, strPath & "/Data/topscore.dat", OpenMode.Output)

        ' first write to file - PUT NEW BEST 10 SCORES IN FULL SCORE LIST.

        ' SCENARIO: no scores exist yet in the file 
        If c1stscore = 0 Then
            ' first place score and name 
            Write(2, Score)
            ' A first-place score of 0 means the list is empty, so the new score takes first place
            ' whatever its value. Places 2 to 10 are copied back unchanged.
            Write(2, PlayersName)
            ' second place score and name 
            Write(2, c2ndscore)
            ' Every branch in this sub writes exactly ten score and name pairs, so the next read
            ' always finds the layout it expects.
            Write(2, c2ndname)
            ' third place score and name 
            Write(2, c3rdscore)
            Write(2, c3rdname)
            ' fourth place score and name 
            Write(2, c4thscore)
            Write(2, c4thname)
            ' fifth place score and name 
            Write(2, c5thscore)
            Write(2, c5thname)
            ' sixth place score and name 
            Write(2, c6thscore)
            Write(2, c6thname)
            ' seventh place score and name 
            Write(2, c7thscore)
            Write(2, c7thname)
            ' eighth place score and name 
            Write(2, c8thscore)
            Write(2, c8thname)
            ' ninth place score and name 
            Write(2, c9thscore)
            Write(2, c9thname)
            ' tenth place score and name 
            Write(2, c10thscore)
            Write(2, c10thname)
        Else
            ' SCENARIO: 1st Place Score has been beaten
            ' if the Score is less than the current 1st place score
            ' move Score to 1st place position (other scores bumped down)
            If Score < c1stscore Then
                ' first place score and name   
                Write(2, Score)
                ' Lower scores rank higher. Beating first place shifts every entry down one place,
                ' and the old tenth entry is not written, which drops it from the list.
                Write(2, PlayersName)
                ' second place score and name 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' third place score and name 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' fourth place score and name 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' fifth place score and name 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' sixth place score and name 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' seventh place score and name 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' eighth place score and name 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' ninth place score and name 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' tenth place score and name 
                Write(2, c9thscore)
                Write(2, c9thname)
                ' old 10th place - dropped off list

                ' SCENARIO: 2nd place is still empty
            ElseIf c2ndscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                ' The branches are tested in order: beat place N, then "place N+1 is empty", then
                ' "ties place N", then "beats place N+1". This branch is reached only when Score
                ' is not below first place. An empty second place then takes the new score even if
                ' it is larger than any later entry would be.
                Write(2, c1stname)
                ' 2nd place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 3rd place 
                Write(2, c2ndscore)
                ' The zero entry from the old second place moves down to third, so empty places
                ' stay at the bottom of the list.
                Write(2, c2ndname)
                ' 4th place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                '---------------------------------------

                ' SCENARIO: Score ties the 1st place score
            ElseIf Score = c1stscore Then
                ' 1st place 
                Write(2, c1stscore)
                ' A tie with first place goes below the existing holder, so an earlier equal score
                ' keeps the higher rank.
                Write(2, c1stname)
                ' 2nd place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 3rd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 4th place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 2nd Place Score has been beaten
            ElseIf Score < c2ndscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, Score)
                ' Score is above first place and strictly below second. It takes second place and
                ' the rest shift down.
                Write(2, PlayersName)
                ' 3rd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 4th place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 3rd place is still empty
            ElseIf c3rdscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, Score)
                ' The same pattern repeats for places 3 to 10: first check for an empty slot, then
                ' a tie, then a strictly better score. The new entry is always inserted just after
                ' every entry it does not beat.
                Write(2, PlayersName)
                ' 4th place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                '---------------------------------------

                ' SCENARIO: Score ties the 2nd place score
            ElseIf Score = c2ndscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, Score)
                ' A tie with second place lands in third, below the existing equal entry.
                Write(2, PlayersName)
                ' 4th place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 3rd Place Score has been beaten
            ElseIf Score < c3rdscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 4th place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 4th place is still empty
            ElseIf c4thscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                '---------------------------------------

                ' SCENARIO: Score ties the 3rd place score
            ElseIf Score = c3rdscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 4th Place Score has been beaten
            ElseIf Score < c4thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 5th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 5th place is still empty
            ElseIf c5thscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                '---------------------------------------

                ' SCENARIO: Score ties the 4th place score
            ElseIf Score = c4thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 5th Place Score has been beaten
            ElseIf Score < c5thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 6th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 6th place is still empty
            ElseIf c6thscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                '---------------------------------------

                ' SCENARIO: Score ties the 5th place score
            ElseIf Score = c5thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 6th Place Score has been beaten
            ElseIf Score < c6thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 7th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 7th place is still empty
            ElseIf c7thscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                '---------------------------------------

                ' SCENARIO: Score ties the 6th place score
            ElseIf Score = c6thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 7th Place Score has been beaten
            ElseIf Score < c7thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 8th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 8th place is still empty
            ElseIf c8thscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                '---------------------------------------

                ' SCENARIO: Score ties the 7th place score
            ElseIf Score = c7thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 8th Place Score has been beaten
            ElseIf Score < c8thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 9th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 9th place is still empty
            ElseIf c9thscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 9th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                '---------------------------------------

                ' SCENARIO: Score ties the 8th place score
            ElseIf Score = c8thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 9th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 9th Place Score has been beaten
            ElseIf Score < c9thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 9th place 
                Write(2, Score)
                Write(2, PlayersName)
                ' 10th place 
                Write(2, c9thscore)
                Write(2, c9thname)

                ' SCENARIO: 10th place is still empty
            ElseIf c10thscore = 0 Then
                '------------------------------------------
                ' 1st place 
                Write(2, c1stscore)
                ' The list held only nine real entries, so the new score fills the tenth place
                ' even if it is worse than every other entry. Nothing is dropped.
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 9th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                ' 10th place 
                Write(2, Score)
                Write(2, PlayersName)
                '---------------------------------------

                ' SCENARIO: Score ties the 9th place score
            ElseIf Score = c9thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 9th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                ' 10th place 
                Write(2, Score)
                ' A tie with ninth place takes tenth, and the old tenth entry is dropped.
                Write(2, PlayersName)

                ' SCENARIO: 10th Place Score has been beaten
            ElseIf Score < c10thscore Then
                ' 1st place 
                Write(2, c1stscore)
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 9th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                ' 10th place 
                Write(2, Score)
                ' The new score beats only the old tenth entry, which it replaces.
                Write(2, PlayersName)
            Else
                ' SCOREs unchanged
                ' 1st place 
                Write(2, c1stscore)
                ' The new score ranks below all ten entries. The list is rewritten exactly as it
                ' was read, because the output open has already emptied the file.
                Write(2, c1stname)
                ' 2nd place 
                Write(2, c2ndscore)
                Write(2, c2ndname)
                ' 3rd place 
                Write(2, c3rdscore)
                Write(2, c3rdname)
                ' 4th place 
                Write(2, c4thscore)
                Write(2, c4thname)
                ' 5th place 
                Write(2, c5thscore)
                Write(2, c5thname)
                ' 6th place 
                Write(2, c6thscore)
                Write(2, c6thname)
                ' 7th place 
                Write(2, c7thscore)
                Write(2, c7thname)
                ' 8th place 
                Write(2, c8thscore)
                Write(2, c8thname)
                ' 9th place 
                Write(2, c9thscore)
                Write(2, c9thname)
                ' 10th place 
                Write(2, c10thscore)
                ' This is the only branch that writes the old tenth entry back.
                Write(2, c10thname)
            End If
        End If

        ' Closing flushes the rewritten list. If this is skipped, the file may be left incomplete
        ' for the next read.
        FileClose(2)

    End Sub

    Public Sub Msg_Graphics_Notice()
        ' Shown when graphics are changed while a game is running, because the new graphics apply
        ' only from the next game.
        MsgBox("The graphics that you selected can not be  " & Nl & "displayed until you begin your next game.  ", MsgBoxStyle.OkOnly, "Game in Progress")
    End Sub

    Public Sub Msg_Graphics_Notice_First()
        ' Nl splits the text over two lines. The trailing spaces pad the message box text.
        MsgBox("The selected graphics will be displayed  " & Nl & "when you begin your first game.  ", MsgBoxStyle.OkOnly, "Game Inactive")
    End Sub

    Public Sub Msg_Graphics_Notice_Next()
        MsgBox("The selected graphics will be displayed  " & Nl & "when you begin your next game.  ", MsgBoxStyle.OkOnly, "Game Inactive")
    End Sub

    ''' <summary>
    ''' Shown when the free trial is over. A Yes answer opens the registration page through
    ''' BrowserPath. A No answer, or closing the box, returns without doing anything.
    ''' </summary>
    Public Sub Msg_Free_Games_Over()
        Dim Msg As String
        Dim Style As Microsoft.VisualBasic.MsgBoxStyle
        Dim Title As String
        Dim FreeTime As MsgBoxResult

        Title = "Time to Register"
        Msg = "Your free trial period consisting of 25 Free Games  " & Nl _
            & "has now ended. To continue playing Super Slide 'Em,  " & Nl _
            & "you will need to register this shareware program." & Nl _
            & "" & Nl _
            & "Would you like to register now? "
        ' The style combines the Yes and No buttons with the exclamation icon. Only vbYes is acted
        ' on below.
        Style = vbYesNo Or vbExclamation Or vbDefaultButton3


        ' MsgBox returns either of vbYes or vbNo 
        FreeTime = MsgBox(Msg, Style, Title)
        ' determine which button was clicked
        If FreeTime = vbYes Then

            ' Refresh the screen
            Screen_Refresh()

            ' Start a default web browser
            Try
                ' BrowserPath is started as the program, with the registration page passed as its
                ' argument. Any exception from the start lands in the Catch below. No details are
                ' reported.
                Process.Start(BrowserPath, "http://www.puzzle-shareware.example/games-freeware-shareware-sse_registration.html")
            Catch
                ' On failure the player is pointed to Browser Setup, and the address is shown in
                ' full so it can be opened by hand.
                MsgBox("This program is unable to start the default browser (MS Internet " & Nl _
                     & "Explorer). Regardless of your browser preference, please select" & Nl _
                     & "Browser Setup from the menu and follow the instructions so your" & Nl _
                     & "browser will be able to start as intended. " & Nl _
                       & "" & Nl _
                       & "Website Address: http://www.puzzle-shareware.example/games-freeware-shareware-sse_registration.html", vbOKOnly + vbExclamation, "Browser Alert")

                ' Refresh the screen
                Screen_Refresh()

            End Try

        End If


    End Sub

End Module
