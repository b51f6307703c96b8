Partial Public Class Form1
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		
		'Add any initialization after the InitializeComponent() call
		
	End Sub
	
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	
#End Region
	
	Dim RegisteredNotice As Boolean = False	'Boolean to determine if void screen has been processed
	
	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Comparing a flag with IsTrue is the same as testing the flag itself.
		Dim IsTrue As Boolean 			'Declare variable to identify a True condition
		
		'---Assign values to necessary variables upon loading the form---
		IsTrue = True
		
		'---Select the players name if there is one and assign it to the label---
		If PlayersName <> "" Then lbl_PlayersName.Text = PlayersName
		
		'---Hide the winner picturebox from view---
		pic_Winner.Visible = False
		
		'---Hide the initial KeyFrame image from view---
		pic_KeyFrameMoment.Visible = False
		
		'---Select the background color if performing a ColorClient execution---
		If BackgroundColor > 0 Then
			' BackgroundColor values 1 to 12 pick a color. Any other positive value leaves the
			' designer color in place.
			Select Case BackgroundColor
				Case 1 : BackColor = Color.Tan
				Case 2 : BackColor = Color.DarkGray
				Case 3 : BackColor = Color.SandyBrown
				Case 4 : BackColor = Color.LightSteelBlue
				Case 5 : BackColor = Color.PaleVioletRed
				Case 6 : BackColor = Color.DarkSeaGreen
				Case 7 : BackColor = Color.SteelBlue
				Case 8 : BackColor = Color.DarkSalmon
				Case 9 : BackColor = Color.LightSlateGray
				Case 10 : BackColor = Color.Firebrick
				Case 11 : BackColor = Color.RosyBrown
				Case 12 : BackColor = Color.Teal
			End Select
			
		Else 'Background image client select
			
			' This branch runs only when BackgroundColor is zero or less. A Background value
			' outside 1 to 12 assigns no image.
			Select Case Background
				Case 1 : BackgroundImage = BackgroundForm.pic_Background_01.Image
				Case 2 : BackgroundImage = BackgroundForm.pic_Background_02.Image
				Case 3 : BackgroundImage = BackgroundForm.pic_Background_03.Image
				Case 4 : BackgroundImage = BackgroundForm.pic_Background_04.Image
				Case 5 : BackgroundImage = BackgroundForm.pic_Background_05.Image
				Case 6 : BackgroundImage = BackgroundForm.pic_Background_06.Image
				Case 7 : BackgroundImage = BackgroundForm.pic_Background_07.Image
				Case 8 : BackgroundImage = BackgroundForm.pic_Background_08.Image
				Case 9 : BackgroundImage = BackgroundForm.pic_Background_09.Image
				Case 10 : BackgroundImage = BackgroundForm.pic_Background_10.Image
				Case 11 : BackgroundImage = BackgroundForm.pic_Background_11.Image
				Case 12 : BackgroundImage = BackgroundForm.pic_Background_12.Image
			End Select
			
		End If
		
		'---Provide the correct images to the form---
		If FrameColor = 2 Then
			pic_GamePanel.Image = FrameForm.pic_GrayGameStats.Image
			If Not RegisteredVersion Then
				pic_FreeGames.Image = FrameForm.pic_GrayFreeGames.Image
				' The gray free-games picture needs its own position and size, and these are set
				' only for unregistered copies.
				pic_FreeGames.Location = New Point(36, 228)
				pic_FreeGames.Size = New Size(170, 38)
			End If
			pic_KeyFrame.Image = FrameForm.pic_GrayKeyFrame.Image
			pic_KeyFrameLogo.Image = FrameForm.pic_GrayKeyLogo.Image
			pic_KeyFrameMoment.Image = FrameForm.pic_GrayKeyMoment.Image
			pic_Frame.Image = FrameForm.pic_GrayTileFrame.Image
		End If
		
		'---Display the tiles---
		Display_Initial_Tiles()
		
		'---See if we need to disable the free games thing---
		If RegisteredVersion = IsTrue Then
			MainForm.lbl_FreeGames.Visible = False
			MainForm.pic_FreeGames.Visible = False
		End If
		
		'---If not a registered version and free games is not over... display to user---
		If Not RegisteredVersion Then
			If Not FreeOver Then
				' Str always reserves a leading space for the sign of a positive number, so Trim
				' is needed before the count goes into the label.
				strTemp = Str(FreeGames)
				strTemp = Trim(strTemp)
				lbl_FreeGames.Text = strTemp
			Else
				' Once FreeOver is set the label reads zero whatever FreeGames still holds.
				lbl_FreeGames.Text = "0"
			End If
		End If
		
		'---Check for the security alert indicator to see if there's a player name
		'   input request... else, begin the CardSpin screen---
		If Reinstalled = IsTrue Then
			Timer_Reinstalled.Enabled = True
		ElseIf SecurityAlert = IsTrue Then
			Timer_SecurityAlert.Enabled = True
		Else	'All is well
			If PlayersName = "" Then Timer_GameName.Enabled = True
		End If
		
	End Sub
	
	Private Sub ContextMenu1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
		Dim IsTrue As Boolean 			'Declare variable to identify a True condition
		'---Assign values to necessary variables upon loading the form---
		IsTrue = True
		
		'Disable the context menu option for a registered version
		If RegisteredVersion = IsTrue Then
			cMNU_RegisterInfo.Enabled = False
			cMNU_RegisterInfo.Visible = False
		End If
		
	End Sub
	
	''' <summary>
	''' This handler is mirrored by mnu_Play_NewGame_Random_Click, so a change to one must be made
	''' to the other.
	''' </summary>
	Private Sub cMNU_RandomPuzzle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMNU_RandomPuzzle.Click
		'---Exit if a void screen is displayed---
		If Reinstalled = True Or SecurityAlert = True Then
			Exit Sub
		End If
		
		' A running game is never replaced here. The player must surrender first, which clears
		' GameInProgress.
		If GameInProgress Then
			MsgBox("If you would like to begin another game at this  " & NL & "time... you will need to select Surrender from  " & NL & "the Play Menu or utilize your F4 key.  ", MsgBoxStyle.Information, "Game in Progress")
			Refresh_Screen()
		Else
			' FirstPuzzle makes this reset happen once. It zeroes the stat labels and swaps the
			' logo for the moment image before the first puzzle starts.
			If FirstPuzzle Then
				lbl_TimeDisplay.Text = "00:00"
				lbl_Moves.Text = "0"
				lbl_Bonus.Text = "0"
				lbl_Score.Text = "0"
				pic_KeyFrameLogo.Visible = False
				pic_KeyFrameMoment.Visible = True
				FirstPuzzle = False
				' The logo-change timer runs only when sound is on.
				If Sound Then Timer_ChangeLogo.Enabled = True
			End If
			Refresh_Screen()
			' The puzzle start is handed to the timer's Tick handler, so this handler returns
			' before the puzzle is set up.
			Timer_Random.Enabled = True
		End If
		
	End Sub
	
	''' <summary>
	''' This handler is mirrored by mnu_Play_NewGame_Standard_Click, so a change to one must be made
	''' to the other.
	''' </summary>
	Private Sub cMNU_StandardPuzzle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMNU_StandardPuzzle.Click
		'---Exit if a void screen is displayed---
		If Reinstalled = True Or SecurityAlert = True Then
			Exit Sub
		End If
		
		If GameInProgress Then
			MsgBox("If you would like to begin another game at this  " & NL & "time... you will need to select Surrender from  " & NL & "the Play Menu or utilize your F4 key.  ", MsgBoxStyle.Information, "Game in Progress")
			Refresh_Screen()
		Else
			If FirstPuzzle Then
				lbl_TimeDisplay.Text = "00:00"
				lbl_Moves.Text = "0"
				lbl_Bonus.Text = "0"
				lbl_Score.Text = "0"
				pic_KeyFrameLogo.Visible = False
				pic_KeyFrameMoment.Visible = True
				FirstPuzzle = False
				If Sound Then Timer_ChangeLogo.Enabled = True
			End If
			Refresh_Screen()
			Timer_Standard.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' This handler is mirrored by mnu_Play_Surrender_Click, so keep the two in step.
	''' </summary>
	Private Sub cMNU_Surrender_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMNU_Surrender.Click
		If GameInProgress Then
			Dim lngResponse As Short
			lngResponse = MsgBox("If you are not able to solve this puzzle, you  " & NL & "must surrender this game to start another.  " & NL & "" & NL & "Would you like to surrender? ", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Exclamation, "Option to Surrender")
			' Any answer other than Yes leaves the game and its clock running.
			If lngResponse = vbYes Then
				' The clock is stopped before the labels are reset so the time display stays at
				' zero.
				Timer_Display.Enabled = False
				lbl_TimeDisplay.Text = "00:00"
				lbl_Moves.Text = "0"
				lbl_Bonus.Text = "0"
				lbl_Score.Text = "0"
				Refresh_Screen()
				' Clearing GameInProgress is what lets the new-game handlers start another puzzle.
				Surrender = True
				GameInProgress = False
				If Sound Then
					WAV_FileName = "ok.wav"
					PlayWAVfile()
				End If
			End If
		Else
			MsgBox("Sorry... this option is only available after  " & NL & "you have started a new game.  ", MsgBoxStyle.Exclamation, "Surrender Option")
		End If
		Refresh_Screen()
	End Sub
	
	Private Sub cMNU_GameSupport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMNU_GameSupport.Click
		Refresh_Screen() 	'Remove form title contents before executing browser
		' Any failure to start the browser is caught, and the address is shown so the player can
		' open the page by hand.
		Try
			Process.Start(BrowserPath, "http://www.puzzlemaker.example/support.html")
		Catch
			'The browser was not able to execute, so place warning to user
			MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & "Browser Setup from the menu and follow the instructions so your" & NL & "browser will be able to start as intended. " & NL & "" & NL & "Website Address: http://www.puzzlemaker.example/support.html", MsgBoxStyle.Exclamation, "Browser Alert")
			Refresh_Screen() 'Remove form title contents after executing browser
		End Try
		
	End Sub
	
	Private Sub cMNU_RegisterInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMNU_RegisterInfo.Click
		Refresh_Screen() 	'Remove form title contents before executing browser
		'---Inform client and display the web page ---
		Try
			Process.Start(BrowserPath, "http://www.puzzlemaker.example/games-freeware-shareware-sse_registration.html")
		Catch
			'The browser was not able to execute, so place warning to user
			MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & "Browser Setup from the menu and follow the instructions so your" & NL & "browser will be able to start as intended. " & NL & "" & NL & "Website Address: http://www.puzzlemaker.example/games-freeware-shareware-sse_registration.html", MsgBoxStyle.Exclamation, "Browser Alert")
			Refresh_Screen() 'Remove form title contents after executing browser
		End Try
	End Sub
	
	Private Sub mnu_Play_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Play.Click
		
	End Sub
	
	Private Sub mnu_Play_NewGame_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Play_NewGame.Click
		
	End Sub
	
	Private Sub mnu_Play_NewGame_Random_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_NewGame_Random.Click
		'---Exit if a void screen is displayed---
		If Reinstalled = True Or SecurityAlert = True Then
			Exit Sub
		End If
		
		If GameInProgress Then
			MsgBox("If you would like to begin another game at this  " & NL & "time... you will need to select Surrender from  " & NL & "the Play Menu or utilize your F4 key.  ", MsgBoxStyle.Information, "Game in Progress")
			Refresh_Screen()
		Else
			If FirstPuzzle Then
				lbl_TimeDisplay.Text = "00:00"
				lbl_Moves.Text = "0"
				lbl_Bonus.Text = "0"
				lbl_Score.Text = "0"
				pic_KeyFrameLogo.Visible = False
				pic_KeyFrameMoment.Visible = True
				FirstPuzzle = False
				If Sound Then Timer_ChangeLogo.Enabled = True
			End If
			Refresh_Screen()
			Timer_Random.Enabled = True
		End If
		
	End Sub
	
	Private Sub mnu_Play_NewGame_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_NewGame_Standard.Click
		'---Exit if a void screen is displayed---
		If Reinstalled = True Or SecurityAlert = True Then
			Exit Sub
		End If
		
		If GameInProgress Then
			MsgBox("If you would like to begin another game at this  " & NL & "time... you will need to select Surrender from  " & NL & "the Play Menu or utilize your F4 key.  ", MsgBoxStyle.Information, "Game in Progress")
			Refresh_Screen()
		Else
			If FirstPuzzle Then
				lbl_TimeDisplay.Text = "00:00"
				lbl_Moves.Text = "0"
				lbl_Bonus.Text = "0"
				lbl_Score.Text = "0"
				pic_KeyFrameLogo.Visible = False
				pic_KeyFrameMoment.Visible = True
				FirstPuzzle = False
				If Sound Then Timer_ChangeLogo.Enabled = True
			End If
			Refresh_Screen()
			Timer_Standard.Enabled = True
		End If
	End Sub
	
	Private Sub mnu_Play_Surrender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Surrender.Click
		If GameInProgress Then
			Dim lngResponse As Short
			lngResponse = MsgBox("If you are not able to solve this puzzle, you  " & NL & "must surrender this game to start another.  " & NL & "" & NL & "Would you like to surrender? ", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Exclamation, "Option to Surrender")
			If lngResponse = vbYes Then
				Timer_Display.Enabled = False
				lbl_TimeDisplay.Text = "00:00"
				lbl_Moves.Text = "0"
				lbl_Bonus.Text = "0"
				lbl_Score.Text = "0"
				Refresh_Screen()
				Surrender = True
				GameInProgress = False
				If Sound Then
					WAV_FileName = "ok.wav"
					PlayWAVfile()
				End If
			End If
		Else
			MsgBox("Sorry... this option is only available after  " & NL & "you have started a new game.  ", MsgBoxStyle.Exclamation, "Surrender Option")
			Refresh_Screen()
		End If
	End Sub
	
	Private Sub mnu_Play_Difficulty_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Play_Difficulty.Select
		' The current level is checked and disabled so it cannot be picked again. Any Level other
		' than 1 or 2 is shown as level 3.
		If Level = 1 Then
			mnu_Play_Difficulty_1.Checked = True
			mnu_Play_Difficulty_1.Enabled = False
			mnu_Play_Difficulty_2.Checked = False
			mnu_Play_Difficulty_2.Enabled = True
			mnu_Play_Difficulty_3.Checked = False
			mnu_Play_Difficulty_3.Enabled = True
		ElseIf Level = 2 Then
			mnu_Play_Difficulty_1.Checked = False
			mnu_Play_Difficulty_1.Enabled = True
			mnu_Play_Difficulty_2.Checked = True
			mnu_Play_Difficulty_2.Enabled = False
			mnu_Play_Difficulty_3.Checked = False
			mnu_Play_Difficulty_3.Enabled = True
		Else
			mnu_Play_Difficulty_1.Checked = False
			mnu_Play_Difficulty_1.Enabled = True
			mnu_Play_Difficulty_2.Checked = False
			mnu_Play_Difficulty_2.Enabled = True
			mnu_Play_Difficulty_3.Checked = True
			mnu_Play_Difficulty_3.Enabled = False
		End If
	End Sub
	
	Private Sub mnu_Play_Difficulty_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Difficulty_1.Click
		Refresh_Screen()
		Level = 1
	End Sub
	
	Private Sub mnu_Play_Difficulty_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Difficulty_2.Click
		Refresh_Screen()
		Level = 2
	End Sub
	
	Private Sub mnu_Play_Difficulty_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Difficulty_3.Click
		Refresh_Screen()
		Level = 3
	End Sub
	
	Private Sub mnu_Play_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Exit.Click
		Refresh_Screen()
		' Exiting goes through EndGame rather than closing the form directly.
		EndGame()
	End Sub
	
	Private Sub mnu_Options_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Options.Select
		'---Reflect current option settings for the Sound option---
		If Sound Then
			mnu_Options_ToggleSound.Text = "Turn Sound Off"
		Else
			mnu_Options_ToggleSound.Text = "Turn Sound On"
		End If
	End Sub
	
End Class
