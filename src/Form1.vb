' Declares the fields of a Windows Forms form: menu items for a MainMenu and a ContextMenu,
' picture boxes, labels, ten Windows Forms timers and a component container. Every control field
' is Friend and WithEvents, so any Form1 method with a matching Handles clause runs when that
' control raises the event. No code here creates, places or wires these objects, so each field
' stays Nothing until something assigns it, and handlers bind to whatever instance is assigned.
Imports System.ComponentModel
Imports System.Math
Imports System.Drawing
Imports Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form level variables..."
    ''' <summary>
    ''' Private, so only Form1 code can reach it; it is typed as an IContainer, which holds and
    ''' disposes components added to it, and nothing here fills it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new MenuItem to one of these fields detaches Handles-bound
    ''' handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents mnu_Internet_HowToRegister As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' MenuItem1, MenuItem3 and the other numbered MenuItem fields keep generic names, so the menu
    ''' they sit in and the role they play come only from code that sets them up.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_WinSound_TestFanfare As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_WinSound_Fanfare As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help_RegistrationInfo_HowTo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help_RegistrationInfo_KeyID As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_WinSound_TestDrumRoll As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_WinSound_DrumRoll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_WinSound_TestClapping As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_WinSound_Clapping As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_WinSound_None As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_WinSound As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' PictureBox fields hold images that are set or drawn elsewhere, and declaring them WithEvents
    ''' lets Click or Paint handlers bind to them.
    ''' </summary>
    Friend WithEvents pic_Winner As System.Windows.Forms.PictureBox
    Friend WithEvents cMNU_GameSupport As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_RegisterInfo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents pic_GamePanel As System.Windows.Forms.PictureBox
    Friend WithEvents cMNU_StandardPuzzle As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_RandomPuzzle As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Uses the classic System.Windows.Forms.ContextMenu type, which holds MenuItem objects, not
    ''' the ToolStrip-based ContextMenuStrip.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so Tick handlers can update labels
    ''' and picture boxes directly without Invoke; a handler that runs longer than the interval
    ''' delays the next Tick instead of overlapping it.
    ''' </summary>
    Friend WithEvents Timer_Won As System.Windows.Forms.Timer
    Friend WithEvents pic_Black As System.Windows.Forms.PictureBox
    Friend WithEvents pic_TempTile As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_TimeDisplay As System.Windows.Forms.Label
    Friend WithEvents pic_KeyFrameLogo As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' pic_K_25 down to pic_K_01 form a set of 25 numbered picture boxes; the order in which they
    ''' are declared has no effect at run time.
    ''' </summary>
    Friend WithEvents pic_K_25 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_24 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_23 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_22 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_21 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_19 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Labels such as lbl_Moves and lbl_TimeDisplay only show text, so any counter or clock they
    ''' display has to be kept in other fields and copied into Text.
    ''' </summary>
    Friend WithEvents lbl_Moves As System.Windows.Forms.Label
    Friend WithEvents pic_K_18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_12 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PlayersName As System.Windows.Forms.Label
    Friend WithEvents pic_K_11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_08 As System.Windows.Forms.PictureBox
    Friend WithEvents mnu_Options_ExitSound_TestThankYou As System.Windows.Forms.MenuItem
    Friend WithEvents pic_K_07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_04 As System.Windows.Forms.PictureBox
    Friend WithEvents mnu_Options_ExitSound_Harp As System.Windows.Forms.MenuItem
    Friend WithEvents pic_K_03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_K_01 As System.Windows.Forms.PictureBox
    Friend WithEvents mnu_Internet_Line_2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_ExitSound_TestHarp As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help_About As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help_Contents As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help_Line As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Internet_Line_1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores_Line As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Line As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Line As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Internet_FreeUtility As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Internet_SupportInfo As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Internet_VisitWebsite As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Each of the ten timers runs independently; enabling one does not stop any other, so code
    ''' that needs only one running has to disable the rest itself.
    ''' </summary>
    Friend WithEvents Timer_Move As System.Windows.Forms.Timer
    Friend WithEvents mnu_Internet_BrowserSetup As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores_Reset As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores_View As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_ExitSound_ThankYou As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_ExitSound_None As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Background_Default As System.Windows.Forms.MenuItem
    Friend WithEvents pic_KeyFrameMoment As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Background_Textures As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Background_Colors As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_ToggleSound As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_ExitSound As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Background As System.Windows.Forms.MenuItem
    Friend WithEvents Timer_Random As System.Windows.Forms.Timer
    Friend WithEvents mnu_Play_NewGame_Standard As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_NewGame_Random As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Exit As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Surrender As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_NewGame As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Internet As System.Windows.Forms.MenuItem
    Friend WithEvents Timer_Standard As System.Windows.Forms.Timer
    Friend WithEvents mnu_Scores As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' MainMenu1 uses the classic MainMenu type, which a form shows once it is assigned to the
    ''' form's Menu property.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents pic_KeyFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Frame As System.Windows.Forms.PictureBox
    Friend WithEvents cMNU_Surrender As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores_GameName As System.Windows.Forms.MenuItem
    Friend WithEvents Timer_GameName As System.Windows.Forms.Timer
    ''' <summary>
    ''' pic_25 down to pic_01 are a second set of 25 numbered picture boxes, kept apart from the
    ''' pic_K_ set.
    ''' </summary>
    Friend WithEvents pic_25 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_24 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_23 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_22 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_21 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_19 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_03 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer_ChangeFrames As System.Windows.Forms.Timer
    Friend WithEvents pic_02 As System.Windows.Forms.PictureBox
    Friend WithEvents mnu_Options_FrameColor_Gray As System.Windows.Forms.MenuItem
    Friend WithEvents pic_01 As System.Windows.Forms.PictureBox
    Friend WithEvents mnu_Options_FrameColor_Blue As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_FrameColor As System.Windows.Forms.MenuItem
    Friend WithEvents Timer_ChangeLogo As System.Windows.Forms.Timer
    ''' <summary>
    ''' Like every timer here, this one raises Tick only after Enabled is set to True or Start is
    ''' called, at the interval set on it.
    ''' </summary>
    Friend WithEvents Timer_SecurityAlert As System.Windows.Forms.Timer
    Friend WithEvents Timer_Reinstalled As System.Windows.Forms.Timer
    Friend WithEvents mnu_Options_TileSound As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Top10Sound_TestDefault As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Top10Sound_Default As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Top10Sound_None As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_TileSound_None As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Top10Sound As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Graphics_6 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Graphics_5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Graphics_4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Graphics_3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Graphics_2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_TileSound_Soft As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Graphics_1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Graphics_Examples As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Graphics As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_TileSound_TestSoft As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Difficulty_3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Difficulty_2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Difficulty_1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Difficulty As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_TileSound_Loud As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' lbl_FreeGames, lbl_Bonus and lbl_Score are plain labels, so any value they show is copied
    ''' into their Text from elsewhere.
    ''' </summary>
    Friend WithEvents lbl_FreeGames As System.Windows.Forms.Label
    Friend WithEvents pic_FreeGames As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Bonus As System.Windows.Forms.Label
    Friend WithEvents mnu_Options_TileSound_TestLoud As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_Score As System.Windows.Forms.Label
    Friend WithEvents Timer_Display As System.Windows.Forms.Timer
    ''' <summary>
    ''' Shares the Friend WithEvents pattern of every other menu field, so a Click handler bound by
    ''' Handles follows whatever MenuItem instance this field holds.
    ''' </summary>
    Friend WithEvents mnu_Help_RegistrationInfo As System.Windows.Forms.MenuItem
#End Region
End Class
