' Handles the main window's Scores, Internet and Help menu items and left clicks on the first
' thirteen tiles of a sliding puzzle laid out five tiles to a row. Most menu handlers call
' Refresh_Screen and then do one of three things: open a modal form, start the program at
' BrowserPath with a web address, or open the help file. Several menu handlers hide registration
' items once RegisteredVersion is True. The tile handlers share form-level state: BlackSquare
' holds the number of the empty tile, Moves counts moves, and Surrender, FreeOver and Winner block
' input. A click calls that tile's Do_pic routine first, and only if SwapTiles is True afterwards
' does it slide the tile into the empty neighbour, count the move and call Check_for_Win.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation before wiping the Top 10 table through ResetScoresToZero, then plays a
    ''' confirmation sound if sound is on.
    ''' </summary>
    Private Sub mnu_Scores_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_Reset.Click

        Dim Message As String
        Dim Style As MsgBoxStyle
        Dim Title As String
        Dim Response As MsgBoxResult

        Title = "Game Alert"
        Message = "All of the Top 10 Scores will be permanently deleted. " & NL & "" & NL & "Do you want to delete these scores now? "
        ' The flags are distinct bits, so adding them combines them. DefaultButton2 makes No the
        ' default button, so pressing Enter at once keeps the scores.
        Style = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo
        Response = MsgBox(Message, Style, Title)

        ' Any answer other than Yes leaves the scores untouched.
        If Response = MsgBoxResult.Yes Then    ' User chose Yes.
            Refresh_Screen()
            ResetScoresToZero()
            If Sound = True Then
                ' PlayWAVfile takes the file to play from the shared WAV_FileName field, so the
                ' name must be set before the call.
                WAV_FileName = "ok.wav"
                PlayWAVfile()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs when the Internet menu is selected. Once RegisteredVersion is True the How To Register
    ''' item is hidden, and nothing in these handlers shows it again.
    ''' </summary>
    Private Sub mnu_Internet_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Internet.Select

        If RegisteredVersion = True Then mnu_Internet_HowToRegister.Visible = False

    End Sub

    Private Sub mnu_Internet_BrowserSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_BrowserSetup.Click

        ' Repaints before ShowDialog, which blocks until BrowserForm closes.
        Refresh_Screen()
        BrowserForm.ShowDialog()

    End Sub

    Private Sub mnu_Internet_HowToRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_HowToRegister.Click

        ' RegisterForm is modal, so the second Refresh_Screen runs only after it closes.
        Refresh_Screen()
        RegisterForm.ShowDialog()
        Refresh_Screen()

    End Sub  'Open the Register Screen

    Private Sub mnu_Internet_SupportInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_SupportInfo.Click

        Refresh_Screen()
        Try
            ' Runs the program stored in BrowserPath with the page address as its argument. Any
            ' exception, such as an empty or wrong path, falls to the Catch.
            Process.Start(BrowserPath, "http://www.puzzlevendor.example/support.html")
        Catch
            ' The message includes the full address so the user can still reach the page by hand,
            ' and it points to Browser Setup, which opens BrowserForm.
            MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & "Browser Setup from the menu and follow the instructions so your" & NL & "browser will be able to start as intended. " & NL & "" & NL & "Website Address: http://www.puzzlevendor.example/support.html", MsgBoxStyle.Exclamation, "Browser Alert")
            ' Repaints after the message box closes.
            Refresh_Screen()
        End Try

    End Sub  'Open the Support Webpage

    Private Sub mnu_Internet_VisitWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_VisitWebsite.Click

        Refresh_Screen()
        Try
            ' Uses the same BrowserPath launch and fallback message as the support page, with the
            ' home page address.
            Process.Start(BrowserPath, "http://www.puzzlevendor.example/index.html")
        Catch
            MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & "Browser Setup from the menu and follow the instructions so your" & NL & "browser will be able to start as intended. " & NL & "" & NL & "Website Address: http://www.puzzlevendor.example/index.html", MsgBoxStyle.Exclamation, "Browser Alert")
            Refresh_Screen()
        End Try

    End Sub  'Open our Website

    Private Sub mnu_Internet_FreeUtility_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_FreeUtility.Click

        Refresh_Screen()
        Try
            ' Uses the same launch pattern, with the address of the free utility page.
            Process.Start(BrowserPath, "http://www.puzzlevendor.example/games-freeware-shareware-free_game_utility.html")
        Catch
            MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & "Browser Setup from the menu and follow the instructions so your" & NL & "browser will be able to start as intended. " & NL & "" & NL & "Website Address: http://www.puzzlevendor.example/games-freeware-shareware-free_game_utility.html", MsgBoxStyle.Exclamation, "Browser Alert")
            Refresh_Screen()
        End Try

    End Sub

    ''' <summary>
    ''' When the Help menu is selected in the registered version, the registration submenu and
    ''' mnu_Help_Line are hidden together.
    ''' </summary>
    Private Sub mnu_Help_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Help.Select

        If RegisteredVersion = True Then
            mnu_Help_RegistrationInfo.Visible = False
            mnu_Help_Line.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' A second guard at the submenu level, so both registration entries are also hidden if the
    ''' submenu is opened while RegisteredVersion is True.
    ''' </summary>
    Private Sub mnu_Help_RegistrationInfo_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Help_RegistrationInfo.Select

        If RegisteredVersion = True Then
            mnu_Help_RegistrationInfo_HowTo.Visible = False
            mnu_Help_RegistrationInfo_KeyID.Visible = False
        End If

    End Sub

    Private Sub mnu_Help_RegistrationInfo_HowTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_RegistrationInfo_HowTo.Click

        ' Opens the same RegisterForm as the Internet menu's How To Register item.
        Refresh_Screen()
        RegisterForm.ShowDialog()
        Refresh_Screen()

    End Sub  'Open the Register Screen

    ''' <summary>
    ''' Shows the key ID dialog, then checks the registration state again on the main window.
    ''' </summary>
    Private Sub mnu_Help_RegistrationInfo_KeyID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_RegistrationInfo_KeyID.Click

        Refresh_Screen()
        RegKeyIDForm.ShowDialog()
        Refresh_Screen()

        ' RegisteredVersion is read after the dialog closes, so a change made while it was open
        ' takes effect here, hiding the free-games label and picture on MainForm.
        If RegisteredVersion = True Then
            MainForm.lbl_FreeGames.Visible = False
            MainForm.pic_FreeGames.Visible = False
        End If

    End Sub

    Private Sub mnu_Help_Contents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_Contents.Click

        Refresh_Screen()
        ' The help file path is built from Application.StartupPath, so it must sit in a Help
        ' folder beside the executable. Opening a .chm through Process.Start relies on the shell's
        ' file association.
        Process.Start(Application.StartupPath & "\Help\Quick Action Help.chm")

    End Sub

    Private Sub mnu_Help_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_About.Click

        Refresh_Screen()
        AboutForm.ShowDialog()

    End Sub

    Private Sub pic_KeyFrameLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_KeyFrameLogo.Click

        Refresh_Screen()
        Try
            ' Clicking the logo opens the site root through BrowserPath, with the same fallback
            ' message as the other web items.
            Process.Start(BrowserPath, "http://www.puzzlevendor.example/")
        Catch
            MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & "Browser Setup from the menu and follow the instructions so your" & NL & "browser will be able to start as intended. " & NL & "" & NL & "Website Address: http://www.puzzlevendor.example/", MsgBoxStyle.Exclamation, "Browser Alert")
            Refresh_Screen()
        End Try

    End Sub  'Open our Website

    Private Sub pic_Winner_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_Winner.MouseDown

        ' Any mouse button hides the winner picture.
        pic_Winner.Visible = False

    End Sub

    ''' <summary>
    ''' Tile 1 is the top-left corner, so it can only move into the empty square at 2 (to its right)
    ''' or 6 (below it).
    ''' </summary>
    Private Sub pic_01_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_01.MouseDown

        ' Only the left button moves a tile; other buttons do nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Input is refused after a surrender, when an unregistered copy has used up its free
            ' play, when the clicked tile is itself the empty square, or once the puzzle is won.
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 1 Or Winner = True Then Exit Sub
            ' Do_pic_01 runs before the swap, and SwapTiles is read only after it returns, so it
            ' decides whether this click counts as a move.
            Do_pic_01()
            If SwapTiles = True Then
                ' The empty tile receives the clicked tile's picture before the clicked tile is
                ' set to pic_Black, otherwise the picture would be lost. Example: with BlackSquare
                ' = 6, pic_06 takes tile 1's image, pic_01 turns black and BlackSquare becomes 1.
                If BlackSquare = 2 Then
                    pic_02.Image = pic_01.Image
                    pic_01.Image = pic_Black.Image
                    BlackSquare = 1
                ElseIf BlackSquare = 6 Then
                    pic_06.Image = pic_01.Image
                    pic_01.Image = pic_Black.Image
                    BlackSquare = 1
                End If
                Moves += 1
                ' "#,###" adds thousands separators, so 7 shows as "7" and 1250 as "1,250". Moves
                ' is at least 1 here because it was just incremented.
                lbl_Moves.Text = Format(Moves, "#,###")
                ' Winner is read after Check_for_Win returns, so the win timer starts on the same
                ' click that completes the puzzle.
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 2 is in the top row, so its neighbours are 1, 3 and 7, which is 2 + 5 in the row below.
    ''' </summary>
    Private Sub pic_02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_02.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            ' The same four guards as tile 1, with the empty-square test against 2.
            If BlackSquare = 2 Or Winner = True Then Exit Sub
            Do_pic_02()
            If SwapTiles = True Then
                ' Each branch moves the picture into the empty neighbour and makes tile 2 the new
                ' empty square. Example: with BlackSquare = 7, pic_07 takes tile 2's image and
                ' BlackSquare becomes 2.
                If BlackSquare = 1 Then
                    pic_01.Image = pic_02.Image
                    pic_02.Image = pic_Black.Image
                    BlackSquare = 2
                ElseIf BlackSquare = 3 Then
                    pic_03.Image = pic_02.Image
                    pic_02.Image = pic_Black.Image
                    BlackSquare = 2
                ElseIf BlackSquare = 7 Then
                    pic_07.Image = pic_02.Image
                    pic_02.Image = pic_Black.Image
                    BlackSquare = 2
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 3 neighbours are 2 and 4 on the left and right and 8 below, following the pattern n −
    ''' 1, n + 1 and n + 5 for the top row.
    ''' </summary>
    Private Sub pic_03_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_03.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 3 Or Winner = True Then Exit Sub
            ' SwapTiles is read only after Do_pic_03 returns.
            Do_pic_03()
            If SwapTiles = True Then
                If BlackSquare = 2 Then
                    pic_02.Image = pic_03.Image
                    pic_03.Image = pic_Black.Image
                    BlackSquare = 3
                ElseIf BlackSquare = 4 Then
                    pic_04.Image = pic_03.Image
                    pic_03.Image = pic_Black.Image
                    BlackSquare = 3
                ElseIf BlackSquare = 8 Then
                    pic_08.Image = pic_03.Image
                    pic_03.Image = pic_Black.Image
                    BlackSquare = 3
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                ' The win timer starts only when Check_for_Win has set Winner.
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 4 neighbours are 3, 5 and 9.
    ''' </summary>
    Private Sub pic_04_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_04.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 4 Or Winner = True Then Exit Sub
            Do_pic_04()
            If SwapTiles = True Then
                ' Example: with BlackSquare = 5, pic_05 takes tile 4's image, pic_04 turns black
                ' and BlackSquare becomes 4.
                If BlackSquare = 3 Then
                    pic_03.Image = pic_04.Image
                    pic_04.Image = pic_Black.Image
                    BlackSquare = 4
                ElseIf BlackSquare = 5 Then
                    pic_05.Image = pic_04.Image
                    pic_04.Image = pic_Black.Image
                    BlackSquare = 4
                ElseIf BlackSquare = 9 Then
                    pic_09.Image = pic_04.Image
                    pic_04.Image = pic_Black.Image
                    BlackSquare = 4
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 5 ends the top row, so 6 is not a neighbour even though its number is one higher. Only
    ''' 4 on the left and 10 below are checked.
    ''' </summary>
    Private Sub pic_05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_05.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 5 Or Winner = True Then Exit Sub
            Do_pic_05()
            If SwapTiles = True Then
                ' Example: with BlackSquare = 10, tile 5's picture moves down into pic_10 and
                ' BlackSquare becomes 5.
                If BlackSquare = 4 Then
                    pic_04.Image = pic_05.Image
                    pic_05.Image = pic_Black.Image
                    BlackSquare = 5
                ElseIf BlackSquare = 10 Then
                    pic_10.Image = pic_05.Image
                    pic_05.Image = pic_Black.Image
                    BlackSquare = 5
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 6 starts the second row, so 5 is not a neighbour. The checks cover 1 above (6 − 5), 7
    ''' on the right and 11 below.
    ''' </summary>
    Private Sub pic_06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_06.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 6 Or Winner = True Then Exit Sub
            ' Do_pic_06 runs first, and the move goes ahead only if SwapTiles is True afterwards.
            Do_pic_06()
            If SwapTiles = True Then
                If BlackSquare = 1 Then
                    pic_01.Image = pic_06.Image
                    pic_06.Image = pic_Black.Image
                    BlackSquare = 6
                ElseIf BlackSquare = 7 Then
                    pic_07.Image = pic_06.Image
                    pic_06.Image = pic_Black.Image
                    BlackSquare = 6
                ElseIf BlackSquare = 11 Then
                    pic_11.Image = pic_06.Image
                    pic_06.Image = pic_Black.Image
                    BlackSquare = 6
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 7 is an inner tile with four neighbours: 2 above, 6 on the left, 8 on the right and 12
    ''' below.
    ''' </summary>
    Private Sub pic_07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_07.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 7 Or Winner = True Then Exit Sub
            Do_pic_07()
            If SwapTiles = True Then
                ' Only one branch can match because BlackSquare holds a single tile number.
                ' Example: with BlackSquare = 12, pic_12 takes tile 7's image and BlackSquare
                ' becomes 7.
                If BlackSquare = 2 Then
                    pic_02.Image = pic_07.Image
                    pic_07.Image = pic_Black.Image
                    BlackSquare = 7
                ElseIf BlackSquare = 6 Then
                    pic_06.Image = pic_07.Image
                    pic_07.Image = pic_Black.Image
                    BlackSquare = 7
                ElseIf BlackSquare = 8 Then
                    pic_08.Image = pic_07.Image
                    pic_07.Image = pic_Black.Image
                    BlackSquare = 7
                ElseIf BlackSquare = 12 Then
                    pic_12.Image = pic_07.Image
                    pic_07.Image = pic_Black.Image
                    BlackSquare = 7
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 8 is inner as well, with neighbours 3, 7, 9 and 13.
    ''' </summary>
    Private Sub pic_08_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_08.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 8 Or Winner = True Then Exit Sub
            Do_pic_08()
            If SwapTiles = True Then
                ' Example: with BlackSquare = 3, tile 8's picture moves up into pic_03 and tile 8
                ' becomes the empty square.
                If BlackSquare = 3 Then
                    pic_03.Image = pic_08.Image
                    pic_08.Image = pic_Black.Image
                    BlackSquare = 8
                ElseIf BlackSquare = 7 Then
                    pic_07.Image = pic_08.Image
                    pic_08.Image = pic_Black.Image
                    BlackSquare = 8
                ElseIf BlackSquare = 9 Then
                    pic_09.Image = pic_08.Image
                    pic_08.Image = pic_Black.Image
                    BlackSquare = 8
                ElseIf BlackSquare = 13 Then
                    pic_13.Image = pic_08.Image
                    pic_08.Image = pic_Black.Image
                    BlackSquare = 8
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 9 neighbours are 4, 8, 10 and 14.
    ''' </summary>
    Private Sub pic_09_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_09.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 9 Or Winner = True Then Exit Sub
            Do_pic_09()
            If SwapTiles = True Then
                ' Example: with BlackSquare = 14, pic_14 takes tile 9's image and BlackSquare
                ' becomes 9.
                If BlackSquare = 4 Then
                    pic_04.Image = pic_09.Image
                    pic_09.Image = pic_Black.Image
                    BlackSquare = 9
                ElseIf BlackSquare = 8 Then
                    pic_08.Image = pic_09.Image
                    pic_09.Image = pic_Black.Image
                    BlackSquare = 9
                ElseIf BlackSquare = 10 Then
                    pic_10.Image = pic_09.Image
                    pic_09.Image = pic_Black.Image
                    BlackSquare = 9
                ElseIf BlackSquare = 14 Then
                    pic_14.Image = pic_09.Image
                    pic_09.Image = pic_Black.Image
                    BlackSquare = 9
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 10 ends the second row, so 11 is not a neighbour. The checks cover 5 above, 9 on the
    ''' left and 15 below.
    ''' </summary>
    Private Sub pic_10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_10.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 10 Or Winner = True Then Exit Sub
            Do_pic_10()
            If SwapTiles = True Then
                ' Example: with BlackSquare = 15, tile 10's picture moves down into pic_15 and
                ' BlackSquare becomes 10.
                If BlackSquare = 5 Then
                    pic_05.Image = pic_10.Image
                    pic_10.Image = pic_Black.Image
                    BlackSquare = 10
                ElseIf BlackSquare = 9 Then
                    pic_09.Image = pic_10.Image
                    pic_10.Image = pic_Black.Image
                    BlackSquare = 10
                ElseIf BlackSquare = 15 Then
                    pic_15.Image = pic_10.Image
                    pic_10.Image = pic_Black.Image
                    BlackSquare = 10
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 11 starts the third row, so 10 is excluded. The checks cover 6 above, 12 on the right
    ''' and 16 below.
    ''' </summary>
    Private Sub pic_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_11.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 11 Or Winner = True Then Exit Sub
            Do_pic_11()
            If SwapTiles = True Then
                ' Example: with BlackSquare = 16, pic_16 takes tile 11's image and BlackSquare
                ' becomes 11.
                If BlackSquare = 6 Then
                    pic_06.Image = pic_11.Image
                    pic_11.Image = pic_Black.Image
                    BlackSquare = 11
                ElseIf BlackSquare = 12 Then
                    pic_12.Image = pic_11.Image
                    pic_11.Image = pic_Black.Image
                    BlackSquare = 11
                ElseIf BlackSquare = 16 Then
                    pic_16.Image = pic_11.Image
                    pic_11.Image = pic_Black.Image
                    BlackSquare = 11
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 12 is an inner tile with neighbours 7, 11, 13 and 17.
    ''' </summary>
    Private Sub pic_12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_12.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 12 Or Winner = True Then Exit Sub
            Do_pic_12()
            If SwapTiles = True Then
                ' Example: with BlackSquare = 11, tile 12's picture moves left into pic_11 and
                ' BlackSquare becomes 12.
                If BlackSquare = 7 Then
                    pic_07.Image = pic_12.Image
                    pic_12.Image = pic_Black.Image
                    BlackSquare = 12
                ElseIf BlackSquare = 11 Then
                    pic_11.Image = pic_12.Image
                    pic_12.Image = pic_Black.Image
                    BlackSquare = 12
                ElseIf BlackSquare = 13 Then
                    pic_13.Image = pic_12.Image
                    pic_12.Image = pic_Black.Image
                    BlackSquare = 12
                ElseIf BlackSquare = 17 Then
                    pic_17.Image = pic_12.Image
                    pic_12.Image = pic_Black.Image
                    BlackSquare = 12
                End If
                Moves += 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 13 neighbours are 8 above, 12 on the left, 14 on the right and 18 below.
    ''' </summary>
    Private Sub pic_13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_13.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False And FreeOver = True Then Exit Sub
            If BlackSquare = 13 Or Winner = True Then Exit Sub
            Do_pic_13()
            If SwapTiles = True Then
                ' Example: with BlackSquare = 18, pic_18 takes tile 13's image, pic_13 turns black
                ' and BlackSquare becomes 13.
                If BlackSquare = 8 Then
                    pic_08.Image = pic_13.Image
                    pic_13.Image = pic_Black.Image
                    BlackSquare = 13
                ElseIf BlackSquare = 12 Then
                    pic_12.Image = pic_13.Image
                    pic_13.Image = pic_Black.Image
                    BlackSquare = 13
                ElseIf BlackSquare = 14 Then
                    pic_14.Image = pic_13.Image
                    pic_13.Image = pic_Black.Image
                    BlackSquare = 13
                ElseIf BlackSquare = 18 Then
                    pic_18.Image = pic_13.Image
                    pic_13.Image = pic_Black.Image
                    BlackSquare = 13
                End If
                Moves += 1
                ' The counter label is updated before Check_for_Win, so the winning move is
                ' already shown when the win timer starts.
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If

    End Sub

End Class
