Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    '=============================================================
    Public Sub Refresh_Screen()
        '=============================================================
        '* This procedure refesh the playing screen and can be
        '* called when the screen has been changed. This
        '* procedure will redraw the screen preventing the
        '* object in one area from overwrite an object
        '* in another area and visa versa.
        '*
        '* This procedure is called from this Module and
        '* others as needed.
        '*
        '=============================================================
        pic_GamePanel.Refresh()
        ' Each label gets a black back color before it repaints, and Refresh repaints at once, so
        ' the panel is drawn first and the labels and tiles are drawn over it in the order listed.
        lbl_PlayersName.BackColor = System.Drawing.Color.Black
        lbl_PlayersName.Refresh()
        lbl_TimeDisplay.BackColor = System.Drawing.Color.Black
        lbl_TimeDisplay.Refresh()
        lbl_Moves.BackColor = System.Drawing.Color.Black
        lbl_Moves.Refresh()
        lbl_Bonus.BackColor = System.Drawing.Color.Black
        lbl_Bonus.Refresh()
        lbl_Score.BackColor = System.Drawing.Color.Black
        lbl_Score.Refresh()
        ' The frame and tiles come after the panel and labels so they land on top; the key tiles
        ' are drawn last.
        pic_Frame.Refresh()
        pic_01.Refresh()
        pic_02.Refresh()
        pic_03.Refresh()
        pic_04.Refresh()
        pic_05.Refresh()
        pic_06.Refresh()
        pic_07.Refresh()
        pic_08.Refresh()
        pic_09.Refresh()
        pic_10.Refresh()
        pic_11.Refresh()
        pic_12.Refresh()
        pic_13.Refresh()
        pic_14.Refresh()
        pic_15.Refresh()
        pic_16.Refresh()
        pic_17.Refresh()
        pic_18.Refresh()
        pic_19.Refresh()
        pic_20.Refresh()
        pic_21.Refresh()
        pic_22.Refresh()
        pic_23.Refresh()
        pic_24.Refresh()
        pic_25.Refresh()
        pic_Winner.Refresh()
        pic_KeyFrameMoment.Refresh()
        pic_KeyFrameLogo.Refresh()
        pic_KeyFrame.Refresh()
        pic_K_01.Refresh()
        pic_K_02.Refresh()
        pic_K_03.Refresh()
        pic_K_04.Refresh()
        pic_K_05.Refresh()
        pic_K_06.Refresh()
        pic_K_07.Refresh()
        pic_K_08.Refresh()
        pic_K_09.Refresh()
        pic_K_10.Refresh()
        pic_K_11.Refresh()
        pic_K_12.Refresh()
        pic_K_13.Refresh()
        pic_K_14.Refresh()
        pic_K_15.Refresh()
        pic_K_16.Refresh()
        pic_K_17.Refresh()
        pic_K_18.Refresh()
        pic_K_19.Refresh()
        pic_K_20.Refresh()
        pic_K_21.Refresh()
        pic_K_22.Refresh()
        pic_K_23.Refresh()
        pic_K_24.Refresh()
        pic_K_25.Refresh()
    End Sub

    '=============================================================
    Private Sub Timer_Won_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Won.Tick
        '=============================================================
        '* This routine activates the "You Won!" game window when
        '* all of the tiles have been put in their correct position.
        '*
        '=============================================================

        'This displays the value of "TotalBonus" and the total "Score"

        strTemp = Str(TotalBonus)        ' Trailing space in front
        ' Str leaves a blank sign position in front of zero or positive numbers, so 120 becomes "
        ' 120"; Trim turns it back into "120" for the label.
        lbl_Bonus.Text = Trim(strTemp)   ' Take off trailing space
        strTemp = Str(Score)             ' Trailing space in front
        lbl_Score.Text = Trim(strTemp)   ' Take off trailing space

        '* According to site preference play the corresponding wav file

        Select Case WinSound
            ' Only WinSound values 2, 3 and 4 pick a sound; any other value plays nothing, but the
            ' win window is still shown.
            Case 2 ' Played just a touch less than the previous wav file (clap.wav)
                ' With Sound off the wav file is skipped, but not the rest of the tick.
                If Sound Then
                    ' WAV_FileName is assigned before PlayWAVfile, which takes no argument.
                    WAV_FileName = "clap.wav"
                    PlayWAVfile() ' play wave file
                End If

            Case 3  ' Played just a touch less than the previous wav file (drum-roll.wav)
                If Sound Then
                    WAV_FileName = "drum-roll.wav"
                    PlayWAVfile() ' play wave file
                End If

            Case 4  ' Played just a touch less than the previous wav file (fanfare.wav)
                If Sound Then
                    WAV_FileName = "fanfare.wav"
                    PlayWAVfile() ' play wave file
                End If
        End Select

        '* Stop game and display the "You Won!" game window

        Timer_Display.Enabled = False
        ' Turning this timer off makes the tick run once per win, so the sound plays only once.
        Timer_Won.Enabled = False
        pic_Winner.Visible = True
    End Sub

    '=============================================================
    Private Sub Timer_Move_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Move.Tick
        '=============================================================
        '* This timer is control by the preferences and control
        '* when moving tile sounds are to begin and end.
        '*
        '=============================================================

        ' TileSound 2 and 3 pick one of two move sounds; any other value stays silent.
        Select Case TileSound
            Case 2
                If Sound Then ' User wants sounds
                    WAV_FileName = "move-tile-1.wav"
                    PlayWAVfile() ' Play the wave file
                End If
            Case 3
                If Sound Then ' User wants sounds
                    WAV_FileName = "move-tile-2.wav"
                    PlayWAVfile() ' Play the wave file
                End If
        End Select

        ' The timer is stopped whatever the setting, so each time it is enabled it gives at most
        ' one move sound.
        Timer_Move.Enabled = False     ' Stop the timer

    End Sub

    '=============================================================
    Private Sub Timer_Random_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Random.Tick
        '=============================================================
        '*  Helps with the generation of random numbers so that the
        '*  game board is shuffled every time you play the game!
        '*
        '=============================================================
        Dim strMessage As String
        Dim strTitle As String
        Dim intReturn As MsgBoxResult
        Dim intStyle As MsgBoxStyle

        ' The timer is stopped first because a message box keeps handling timer events while it is
        ' open; a running timer could start this tick again behind it.
        Timer_Random.Enabled = False    ' Stop the timer

        '* If it is a Free Game Then decrement the
        '* counter for free games

        Games_Played = Games_Played + 1

        '* Check to see if there are any Free Games left

        If RegisteredVersion = False Then  ' Then check for Free Games left
            ' Games_Played is already counted above, even when the trial is over and no game
            ' starts.
            If FreeOver = False Then
                FreeGames = FreeGames - 1

                ' If the counter starts at 25, starts leave 24 down to 0, which is 25 games; the
                ' 26th start reaches -1, ends the trial, and the check further down keeps that
                ' game from starting.
                If FreeGames = -1 Then         ' was 0
                    FreeOver = True
                    ' The count is clamped so the label never shows -1.
                    FreeGames = 0
                    lbl_FreeGames.Text = "0"
                    Msg_Free_Games_Over()
                End If

                ' This runs after the clamp, so the label shows "0" when the trial has just ended.
                strTemp = Str(FreeGames)          ' Trailing space in front
                strTemp = Trim(strTemp)           ' Take off trailing space
                lbl_FreeGames.Text = strTemp

            Else   ' Give them the encouragment to Register, if they are interested

                strTitle = "Time to Register"
                strMessage = "Your free trial period consisting of 25 Free Games  " & NL
                strMessage = strMessage & "has now ended. To continue playing Super Slide 'Em,  " & NL
                strMessage = strMessage & "you will need to register this shareware program." & NL
                strMessage = strMessage & "" & NL
                strMessage = strMessage & "Would you like to register now? "

                intStyle = MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton3
                intReturn = MsgBox(strMessage, intStyle, strTitle)
                If intReturn = MsgBoxResult.Yes Then
                    ' Repaints the area the closed message box covered before the browser opens.
                    Refresh_Screen()
                    Try
                        ' BrowserPath is the program to start, and the page address is passed to
                        ' it as an argument.
                        System.Diagnostics.Process.Start(BrowserPath, "http://www.puzzle-vendor.example/games-freeware-shareware-sse_registration.html")
                    Catch
                        ' The bare Catch takes any failure to start BrowserPath, so no error
                        ' leaves the tick; the address is shown so the player can type it in.
                        MsgBox("This program is unable to start the default browser (MS Internet " & NL & _
                               "Explorer). Regardless of your browser preference, please select" & NL & _
                               "Browser Setup from the menu and follow the instructions so your" & NL & _
                               "browser will be able to start as intended. " & NL & _
                               "" & NL & _
                               "Website Address: http://www.puzzle-vendor.example/games-freeware-shareware-sse_registration.html", _
                               MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Browser Alert")
                        Refresh_Screen()
                    End Try
                End If
            End If
        End If

        ' The game starts only for a registered copy or while free games remain; the start that
        ' ends the trial and every start after it stop here.
        If RegisteredVersion = True Or FreeOver = False Then

            Refresh_Screen()    ' Refresh the screen
            pic_Winner.Visible = False          ' Don't display Winner!

            ' GamePattern 1 marks a random game and is set before the setup calls below run.
            GamePattern = 1                     ' Playing Random game

            Reset_Variables()
            Get_Key_and_Tile_Values()           ' Key and Tile Value Rules
            Display_Keys()                      ' Displays "KEY" Tiles
            pic_KeyFrameMoment.Visible = False  ' Don't need to display Keyframeing
            pic_KeyFrameLogo.Visible = False
            Display_Tiles()                     ' Displays "GAME" Tiles
            ' The game is marked as running and the display timer starts only after the key and
            ' game tiles are on screen.
            GameInProgress = True
            Timer_Display.Enabled = True        ' Start the game

        End If
    End Sub

    '=============================================================
    Private Sub Timer_Standard_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Standard.Tick
        '=============================================================
        Dim strMessage As String
        Dim strTitle As String
        Dim intReturn As MsgBoxResult
        Dim intStyle As MsgBoxStyle

        ' Stopped first for the same reason as the random game: message boxes below would let this
        ' tick run again.
        Timer_Standard.Enabled = False       ' Stop the timer
        '* If it is a Free Game Then decrement the
        '* counter for free games

        Games_Played = Games_Played + 1

        '* Check to see if there are any Free Games left

        If RegisteredVersion = False Then  ' Then check for Free Games left
            If FreeOver = False Then
                FreeGames = FreeGames - 1

                ' Same rule as the random game: 25 starts from 25 play, and the start that reaches
                ' -1 ends the trial without a game.
                If FreeGames = -1 Then         ' was 0
                    FreeOver = True
                    FreeGames = 0
                    lbl_FreeGames.Text = "0"
                    Msg_Free_Games_Over()
                End If

                ' Shows the count after the clamp, so "0" rather than "-1".
                strTemp = Str(FreeGames)          ' Trailing space in front
                strTemp = Trim(strTemp)          ' Take off trailing space
                lbl_FreeGames.Text = strTemp


            Else   ' Give them the encouragment to Register, if they are interested

                strTitle = "Time to Register"
                strMessage = "Your free trial period consisting of 25 Free Games  " & NL
                strMessage = strMessage & "has now ended. To continue playing Super Slide 'Em,  " & NL
                strMessage = strMessage & "you will need to register this shareware program." & NL
                strMessage = strMessage & "" & NL
                strMessage = strMessage & "Would you like to register now? "

                intStyle = MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton3
                intReturn = MsgBox(strMessage, intStyle, strTitle)
                If intReturn = MsgBoxResult.Yes Then
                    Refresh_Screen()
                    Try
                        System.Diagnostics.Process.Start(BrowserPath, "http://www.puzzle-vendor.example/games-freeware-shareware-sse_registration.html")
                    Catch
                        MsgBox("This program is unable to start the default browser (MS Internet " & NL & _
                               "Explorer). Regardless of your browser preference, please select" & NL & _
                               "Browser Setup from the menu and follow the instructions so your" & NL & _
                               "browser will be able to start as intended. " & NL & _
                               "" & NL & _
                               "Website Address: http://www.puzzle-vendor.example/games-freeware-shareware-sse_registration.html", _
                               MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Browser Alert")
                        Refresh_Screen()
                    End Try
                End If
            End If
        End If


        ' No game starts once the trial is over unless the copy is registered.
        If RegisteredVersion = True Or FreeOver = False Then

            Refresh_Screen()                    ' Refresh the screen
            pic_Winner.Visible = False          ' Don't display Winner!

            ' GamePattern 2 marks a standard completion game; apart from this value the startup
            ' matches the random game.
            GamePattern = 2                     ' Standard Completion game

            Reset_Variables()
            Get_Key_and_Tile_Values()           ' Key and Tile Value Rules
            Display_Keys()                      ' Displays "KEY" Tiles
            pic_KeyFrameMoment.Visible = False  ' Don't need to display Keyframeing
            pic_KeyFrameLogo.Visible = False
            Display_Tiles()                     ' Displays "GAME" Tiles
            GameInProgress = True
            Timer_Display.Enabled = True        ' Start the game

        End If
    End Sub

    '=============================================================
    Private Sub Timer_GameName_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_GameName.Tick
        '=============================================================
        '* This timer was set so that the introduction of the game
        '* would first be displayed and then the following statements
        '* would be executed. Obtains the player's "Game Name" so
        '* that it can be displayed on the Game Screen.
        '*
        '=============================================================

        ' Stopped first so the name prompt is asked only once, even while the input box is open.
        Timer_GameName.Enabled = False ' Stop the timer

        '* Player needs to enter his/her game name

        Refresh_Screen() ' Get the screen out of the way for the upcoming InputBox
        ' InputBox gives back an empty string when the player presses Cancel, so Cancel is handled
        ' as no name.
        PlayersName = InputBox("Enter your ""Game Name"" in the space below.  " & NL & _
                               " " & NL & _
                               "Please do not exceed 15 characters.", "A Game Name is Needed for Top 10 Scores")

        '* Strip space before/after the Game Name
        '   (and a space inbetween Name First and Last)..
        '   reduce down to the fewest characters.

        PlayersName = Trim(PlayersName)
        ' Trim removes only leading and trailing spaces; spaces inside the name count toward the
        ' 15 characters.
        I = Len(PlayersName)

        '* Check that seem to enter a decent length name

        Do While I > 15 ' MaxTitleLength
            ' The player is asked again until the trimmed name is 15 characters or fewer; Cancel
            ' in this loop gives length 0 and leaves it.
            Refresh_Screen() ' Get the screen out of the way for the upcoming InputBox
            If Sound Then
                WAV_FileName = "oh-oh.wav"
                PlayWAVfile() ' play wave file
            End If
            PlayersName = InputBox("The name that you entered contained more than " & NL & _
                                   "15 characters. Please try again.", "A Game Name is Needed for Top 10 Scores")
            ' Each new answer is trimmed and measured again, so the loop condition always uses the
            ' latest name.
            PlayersName = Trim(PlayersName)
            I = Len(PlayersName)
        Loop

        '* If they do not enter a name, then Assign "Unknown Player"

        If PlayersName = "" Then
            ' An empty name, typed or from Cancel, becomes "Unknown Player", which is exactly 15
            ' characters.
            PlayersName = "Unknown Player"
            lbl_PlayersName.Text = PlayersName
            MsgBox("Since you have declined to enter a Game Name, " & NL & _
                   "you will be known as the ""Unknown Player"" until " & NL & _
                   "you decide to change your Game Name. ", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            ' Repaints the area the message box covered.
            Refresh_Screen() ' Assure whole main screen is certain to be refreshed
        Else
            lbl_PlayersName.Text = PlayersName
            Refresh_Screen()

            '* According to site preference play the corresponding wav file

            If Sound Then   ' Wants sounds
                WAV_FileName = "ok.wav"
                PlayWAVfile() ' play wave file
            End If
        End If
    End Sub

End Class
