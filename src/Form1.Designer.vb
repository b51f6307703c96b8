Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.mnu_Play = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_NewGame = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_NewGame_Random = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_NewGame_Standard = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_Surrender = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_Difficulty = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_Difficulty_1 = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_Difficulty_2 = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_Difficulty_3 = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_Line = New System.Windows.Forms.MenuItem()
        Me.mnu_Play_Exit = New System.Windows.Forms.MenuItem()
        Me.mnu_Options = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_ToggleSound = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Line = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Graphics = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Graphics_1 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Graphics_2 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Graphics_3 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Graphics_4 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Graphics_5 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Graphics_6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Graphics_Examples = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_FrameColor = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_FrameColor_Blue = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_FrameColor_Gray = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Background = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Background_Default = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Background_Colors = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Background_Textures = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_TileSound = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_TileSound_None = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_TileSound_Soft = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_TileSound_TestSoft = New System.Windows.Forms.MenuItem()
        Me.MenuItem16 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_TileSound_Loud = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_TileSound_TestLoud = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_WinSound = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_WinSound_None = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_WinSound_Clapping = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_WinSound_TestClapping = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_WinSound_DrumRoll = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_WinSound_TestDrumRoll = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_WinSound_Fanfare = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_WinSound_TestFanfare = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_ExitSound = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_ExitSound_None = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_ExitSound_Harp = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_ExitSound_TestHarp = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_ExitSound_ThankYou = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_ExitSound_TestThankYou = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Top10Sound = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Top10Sound_None = New System.Windows.Forms.MenuItem()
        Me.MenuItem17 = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Top10Sound_Default = New System.Windows.Forms.MenuItem()
        Me.mnu_Options_Top10Sound_TestDefault = New System.Windows.Forms.MenuItem()
        Me.mnu_Scores = New System.Windows.Forms.MenuItem()
        Me.mnu_Scores_GameName = New System.Windows.Forms.MenuItem()
        Me.mnu_Scores_Line = New System.Windows.Forms.MenuItem()
        Me.mnu_Scores_View = New System.Windows.Forms.MenuItem()
        Me.mnu_Scores_Reset = New System.Windows.Forms.MenuItem()
        Me.mnu_Internet = New System.Windows.Forms.MenuItem()
        Me.mnu_Internet_BrowserSetup = New System.Windows.Forms.MenuItem()
        Me.mnu_Internet_Line_1 = New System.Windows.Forms.MenuItem()
        Me.mnu_Internet_HowToRegister = New System.Windows.Forms.MenuItem()
        Me.mnu_Internet_SupportInfo = New System.Windows.Forms.MenuItem()
        Me.mnu_Internet_Line_2 = New System.Windows.Forms.MenuItem()
        Me.mnu_Internet_VisitWebsite = New System.Windows.Forms.MenuItem()
        Me.mnu_Internet_FreeUtility = New System.Windows.Forms.MenuItem()
        Me.mnu_Help = New System.Windows.Forms.MenuItem()
        Me.mnu_Help_Contents = New System.Windows.Forms.MenuItem()
        Me.mnu_Help_RegistrationInfo = New System.Windows.Forms.MenuItem()
        Me.mnu_Help_RegistrationInfo_HowTo = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.mnu_Help_RegistrationInfo_KeyID = New System.Windows.Forms.MenuItem()
        Me.mnu_Help_Line = New System.Windows.Forms.MenuItem()
        Me.mnu_Help_About = New System.Windows.Forms.MenuItem()
        Me.cMNU_RandomPuzzle = New System.Windows.Forms.MenuItem()
        Me.cMNU_StandardPuzzle = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.cMNU_Surrender = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.cMNU_GameSupport = New System.Windows.Forms.MenuItem()
        Me.cMNU_RegisterInfo = New System.Windows.Forms.MenuItem()
        Me.pic_KeyFrameLogo = New System.Windows.Forms.PictureBox()
        Me.pic_KeyFrameMoment = New System.Windows.Forms.PictureBox()
        Me.pic_KeyFrame = New System.Windows.Forms.PictureBox()
        Me.pic_FreeGames = New System.Windows.Forms.PictureBox()
        Me.pic_GamePanel = New System.Windows.Forms.PictureBox()
        Me.pic_Winner = New System.Windows.Forms.PictureBox()
        Me.pic_Frame = New System.Windows.Forms.PictureBox()
        Me.pic_Black = New System.Windows.Forms.PictureBox()
        Me.pic_TempTile = New System.Windows.Forms.PictureBox()
        Me.pic_01 = New System.Windows.Forms.PictureBox()
        Me.pic_02 = New System.Windows.Forms.PictureBox()
        Me.pic_03 = New System.Windows.Forms.PictureBox()
        Me.pic_04 = New System.Windows.Forms.PictureBox()
        Me.pic_05 = New System.Windows.Forms.PictureBox()
        Me.pic_06 = New System.Windows.Forms.PictureBox()
        Me.pic_07 = New System.Windows.Forms.PictureBox()
        Me.pic_08 = New System.Windows.Forms.PictureBox()
        Me.pic_09 = New System.Windows.Forms.PictureBox()
        Me.pic_10 = New System.Windows.Forms.PictureBox()
        Me.pic_11 = New System.Windows.Forms.PictureBox()
        Me.pic_12 = New System.Windows.Forms.PictureBox()
        Me.pic_13 = New System.Windows.Forms.PictureBox()
        Me.pic_14 = New System.Windows.Forms.PictureBox()
        Me.pic_15 = New System.Windows.Forms.PictureBox()
        Me.pic_16 = New System.Windows.Forms.PictureBox()
        Me.pic_17 = New System.Windows.Forms.PictureBox()
        Me.pic_18 = New System.Windows.Forms.PictureBox()
        Me.pic_19 = New System.Windows.Forms.PictureBox()
        Me.pic_20 = New System.Windows.Forms.PictureBox()
        Me.pic_21 = New System.Windows.Forms.PictureBox()
        Me.pic_22 = New System.Windows.Forms.PictureBox()
        Me.pic_23 = New System.Windows.Forms.PictureBox()
        Me.pic_24 = New System.Windows.Forms.PictureBox()
        Me.pic_25 = New System.Windows.Forms.PictureBox()
        Me.pic_K_01 = New System.Windows.Forms.PictureBox()
        Me.pic_K_02 = New System.Windows.Forms.PictureBox()
        Me.pic_K_03 = New System.Windows.Forms.PictureBox()
        Me.pic_K_04 = New System.Windows.Forms.PictureBox()
        Me.pic_K_05 = New System.Windows.Forms.PictureBox()
        Me.pic_K_06 = New System.Windows.Forms.PictureBox()
        Me.pic_K_07 = New System.Windows.Forms.PictureBox()
        Me.pic_K_08 = New System.Windows.Forms.PictureBox()
        Me.pic_K_09 = New System.Windows.Forms.PictureBox()
        Me.pic_K_10 = New System.Windows.Forms.PictureBox()
        Me.pic_K_11 = New System.Windows.Forms.PictureBox()
        Me.pic_K_12 = New System.Windows.Forms.PictureBox()
        Me.pic_K_13 = New System.Windows.Forms.PictureBox()
        Me.pic_K_14 = New System.Windows.Forms.PictureBox()
        Me.pic_K_15 = New System.Windows.Forms.PictureBox()
        Me.pic_K_16 = New System.Windows.Forms.PictureBox()
        Me.pic_K_17 = New System.Windows.Forms.PictureBox()
        Me.pic_K_18 = New System.Windows.Forms.PictureBox()
        Me.pic_K_19 = New System.Windows.Forms.PictureBox()
        Me.pic_K_20 = New System.Windows.Forms.PictureBox()
        Me.pic_K_21 = New System.Windows.Forms.PictureBox()
        Me.pic_K_22 = New System.Windows.Forms.PictureBox()
        Me.pic_K_23 = New System.Windows.Forms.PictureBox()
        Me.pic_K_24 = New System.Windows.Forms.PictureBox()
        Me.pic_K_25 = New System.Windows.Forms.PictureBox()
        Me.lbl_PlayersName = New System.Windows.Forms.Label()
        Me.lbl_TimeDisplay = New System.Windows.Forms.Label()
        Me.lbl_Moves = New System.Windows.Forms.Label()
        Me.lbl_Bonus = New System.Windows.Forms.Label()
        Me.lbl_Score = New System.Windows.Forms.Label()
        Me.lbl_FreeGames = New System.Windows.Forms.Label()
        Me.Timer_Display = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Won = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Move = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Random = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Standard = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_GameName = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ChangeLogo = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ChangeFrames = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_SecurityAlert = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Reinstalled = New System.Windows.Forms.Timer(Me.components)
        Me.pic_Frame.SuspendLayout()
        Me.pic_KeyFrame.SuspendLayout()
        Me.pic_GamePanel.SuspendLayout()
        Me.pic_FreeGames.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Play, Me.mnu_Options, Me.mnu_Scores, Me.mnu_Internet, Me.mnu_Help})
        '
        'mnu_Play
        '
        Me.mnu_Play.Index = 0
        Me.mnu_Play.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Play_NewGame, Me.mnu_Play_Surrender, Me.MenuItem7, Me.mnu_Play_Difficulty, Me.mnu_Play_Line, Me.mnu_Play_Exit})
        Me.mnu_Play.Text = "&Play"
        '
        'mnu_Play_NewGame
        '
        Me.mnu_Play_NewGame.Index = 0
        Me.mnu_Play_NewGame.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Play_NewGame_Random, Me.mnu_Play_NewGame_Standard})
        Me.mnu_Play_NewGame.Text = "&New Game"
        '
        'mnu_Play_NewGame_Random
        '
        Me.mnu_Play_NewGame_Random.Index = 0
        Me.mnu_Play_NewGame_Random.Text = "&Random"
        '
        'mnu_Play_NewGame_Standard
        '
        Me.mnu_Play_NewGame_Standard.Index = 1
        Me.mnu_Play_NewGame_Standard.Text = "&Standard"
        '
        'mnu_Play_Surrender
        '
        Me.mnu_Play_Surrender.Index = 1
        Me.mnu_Play_Surrender.Shortcut = System.Windows.Forms.Shortcut.F4
        Me.mnu_Play_Surrender.Text = "Su&rrender"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 2
        Me.MenuItem7.Text = "-"
        '
        'mnu_Play_Difficulty
        '
        Me.mnu_Play_Difficulty.Index = 3
        Me.mnu_Play_Difficulty.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Play_Difficulty_1, Me.mnu_Play_Difficulty_2, Me.mnu_Play_Difficulty_3})
        Me.mnu_Play_Difficulty.Text = "&Difficulty"
        '
        'mnu_Play_Difficulty_1
        '
        Me.mnu_Play_Difficulty_1.Index = 0
        Me.mnu_Play_Difficulty_1.Text = "Difficulty &1"
        '
        'mnu_Play_Difficulty_2
        '
        Me.mnu_Play_Difficulty_2.Index = 1
        Me.mnu_Play_Difficulty_2.Text = "Difficulty &2"
        '
        'mnu_Play_Difficulty_3
        '
        Me.mnu_Play_Difficulty_3.Index = 2
        Me.mnu_Play_Difficulty_3.Text = "Difficulty &3"
        '
        'mnu_Play_Line
        '
        Me.mnu_Play_Line.Index = 4
        Me.mnu_Play_Line.Text = "-"
        '
        'mnu_Play_Exit
        '
        Me.mnu_Play_Exit.Index = 5
        Me.mnu_Play_Exit.Text = "E&xit"
        '
        'mnu_Options
        '
        Me.mnu_Options.Index = 1
        Me.mnu_Options.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_ToggleSound, Me.mnu_Options_Line, Me.mnu_Options_Graphics, Me.mnu_Options_FrameColor, Me.mnu_Options_Background, Me.MenuItem9, Me.mnu_Options_TileSound, Me.mnu_Options_WinSound, Me.mnu_Options_ExitSound, Me.mnu_Options_Top10Sound})
        Me.mnu_Options.Text = "&Options"
        '
        'mnu_Options_ToggleSound
        '
        Me.mnu_Options_ToggleSound.Index = 0
        Me.mnu_Options_ToggleSound.Text = "Turn Sound Off"
        '
        'mnu_Options_Line
        '
        Me.mnu_Options_Line.Index = 1
        Me.mnu_Options_Line.Text = "-"
        '
        'mnu_Options_Graphics
        '
        Me.mnu_Options_Graphics.Index = 2
        Me.mnu_Options_Graphics.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_Graphics_1, Me.mnu_Options_Graphics_2, Me.mnu_Options_Graphics_3, Me.mnu_Options_Graphics_4, Me.mnu_Options_Graphics_5, Me.mnu_Options_Graphics_6, Me.MenuItem11, Me.mnu_Options_Graphics_Examples})
        Me.mnu_Options_Graphics.Text = "&Graphics"
        '
        'mnu_Options_Graphics_1
        '
        Me.mnu_Options_Graphics_1.Index = 0
        Me.mnu_Options_Graphics_1.Text = "Graphics &1"
        '
        'mnu_Options_Graphics_2
        '
        Me.mnu_Options_Graphics_2.Index = 1
        Me.mnu_Options_Graphics_2.Text = "Graphics &2"
        '
        'mnu_Options_Graphics_3
        '
        Me.mnu_Options_Graphics_3.Index = 2
        Me.mnu_Options_Graphics_3.Text = "Graphics &3"
        '
        'mnu_Options_Graphics_4
        '
        Me.mnu_Options_Graphics_4.Index = 3
        Me.mnu_Options_Graphics_4.Text = "Graphics &4"
        '
        'mnu_Options_Graphics_5
        '
        Me.mnu_Options_Graphics_5.Index = 4
        Me.mnu_Options_Graphics_5.Text = "Graphics &5"
        '
        'mnu_Options_Graphics_6
        '
        Me.mnu_Options_Graphics_6.Index = 5
        Me.mnu_Options_Graphics_6.Text = "Graphics &6"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 6
        Me.MenuItem11.Text = "-"
        '
        'mnu_Options_Graphics_Examples
        '
        Me.mnu_Options_Graphics_Examples.Index = 7
        Me.mnu_Options_Graphics_Examples.Text = "&Examples..."
        '
        'mnu_Options_FrameColor
        '
        Me.mnu_Options_FrameColor.Index = 3
        Me.mnu_Options_FrameColor.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_FrameColor_Blue, Me.mnu_Options_FrameColor_Gray})
        Me.mnu_Options_FrameColor.Text = "&Frame Color"
        '
        'mnu_Options_FrameColor_Blue
        '
        Me.mnu_Options_FrameColor_Blue.Index = 0
        Me.mnu_Options_FrameColor_Blue.Text = "&Blue"
        '
        'mnu_Options_FrameColor_Gray
        '
        Me.mnu_Options_FrameColor_Gray.Index = 1
        Me.mnu_Options_FrameColor_Gray.Text = "&Gray"
        '
        'mnu_Options_Background
        '
        Me.mnu_Options_Background.Index = 4
        Me.mnu_Options_Background.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_Background_Default, Me.mnu_Options_Background_Colors, Me.mnu_Options_Background_Textures})
        Me.mnu_Options_Background.Text = "&Background"
        '
        'mnu_Options_Background_Default
        '
        Me.mnu_Options_Background_Default.Index = 0
        Me.mnu_Options_Background_Default.Text = "&Default"
        '
        'mnu_Options_Background_Colors
        '
        Me.mnu_Options_Background_Colors.Index = 1
        Me.mnu_Options_Background_Colors.Text = "&Colors..."
        '
        'mnu_Options_Background_Textures
        '
        Me.mnu_Options_Background_Textures.Index = 2
        Me.mnu_Options_Background_Textures.Text = "&Textures..."
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 5
        Me.MenuItem9.Text = "-"
        '
        'mnu_Options_TileSound
        '
        Me.mnu_Options_TileSound.Index = 6
        Me.mnu_Options_TileSound.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_TileSound_None, Me.MenuItem12, Me.mnu_Options_TileSound_Soft, Me.mnu_Options_TileSound_TestSoft, Me.MenuItem16, Me.mnu_Options_TileSound_Loud, Me.mnu_Options_TileSound_TestLoud})
        Me.mnu_Options_TileSound.Text = "&Tile Sound"
        '
        'mnu_Options_TileSound_None
        '
        Me.mnu_Options_TileSound_None.Index = 0
        Me.mnu_Options_TileSound_None.Text = "&None"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 1
        Me.MenuItem12.Text = "-"
        '
        'mnu_Options_TileSound_Soft
        '
        Me.mnu_Options_TileSound_Soft.Index = 2
        Me.mnu_Options_TileSound_Soft.Text = "&Soft"
        '
        'mnu_Options_TileSound_TestSoft
        '
        Me.mnu_Options_TileSound_TestSoft.Index = 3
        Me.mnu_Options_TileSound_TestSoft.Text = "Test Soft"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 4
        Me.MenuItem16.Text = "-"
        '
        'mnu_Options_TileSound_Loud
        '
        Me.mnu_Options_TileSound_Loud.Index = 5
        Me.mnu_Options_TileSound_Loud.Text = "&Loud"
        '
        'mnu_Options_TileSound_TestLoud
        '
        Me.mnu_Options_TileSound_TestLoud.Index = 6
        Me.mnu_Options_TileSound_TestLoud.Text = "Test Loud"
        '
        'mnu_Options_WinSound
        '
        Me.mnu_Options_WinSound.Index = 7
        Me.mnu_Options_WinSound.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_WinSound_None, Me.MenuItem4, Me.mnu_Options_WinSound_Clapping, Me.mnu_Options_WinSound_TestClapping, Me.MenuItem10, Me.mnu_Options_WinSound_DrumRoll, Me.mnu_Options_WinSound_TestDrumRoll, Me.MenuItem1, Me.mnu_Options_WinSound_Fanfare, Me.mnu_Options_WinSound_TestFanfare})
        Me.mnu_Options_WinSound.Text = "&Win Sound"
        '
        'mnu_Options_WinSound_None
        '
        Me.mnu_Options_WinSound_None.Index = 0
        Me.mnu_Options_WinSound_None.Text = "&None"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "-"
        '
        'mnu_Options_WinSound_Clapping
        '
        Me.mnu_Options_WinSound_Clapping.Index = 2
        Me.mnu_Options_WinSound_Clapping.Text = "&Clapping"
        '
        'mnu_Options_WinSound_TestClapping
        '
        Me.mnu_Options_WinSound_TestClapping.Index = 3
        Me.mnu_Options_WinSound_TestClapping.Text = "Test Clapping"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 4
        Me.MenuItem10.Text = "-"
        '
        'mnu_Options_WinSound_DrumRoll
        '
        Me.mnu_Options_WinSound_DrumRoll.Index = 5
        Me.mnu_Options_WinSound_DrumRoll.Text = "&Drum Roll"
        '
        'mnu_Options_WinSound_TestDrumRoll
        '
        Me.mnu_Options_WinSound_TestDrumRoll.Index = 6
        Me.mnu_Options_WinSound_TestDrumRoll.Text = "Test Drum Roll"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 7
        Me.MenuItem1.Text = "-"
        '
        'mnu_Options_WinSound_Fanfare
        '
        Me.mnu_Options_WinSound_Fanfare.Index = 8
        Me.mnu_Options_WinSound_Fanfare.Text = "&Fanfare"
        '
        'mnu_Options_WinSound_TestFanfare
        '
        Me.mnu_Options_WinSound_TestFanfare.Index = 9
        Me.mnu_Options_WinSound_TestFanfare.Text = "Test Fanfare"
        '
        'mnu_Options_ExitSound
        '
        Me.mnu_Options_ExitSound.Index = 8
        Me.mnu_Options_ExitSound.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_ExitSound_None, Me.MenuItem5, Me.mnu_Options_ExitSound_Harp, Me.mnu_Options_ExitSound_TestHarp, Me.MenuItem6, Me.mnu_Options_ExitSound_ThankYou, Me.mnu_Options_ExitSound_TestThankYou})
        Me.mnu_Options_ExitSound.Text = "&Exit Sound"
        '
        'mnu_Options_ExitSound_None
        '
        Me.mnu_Options_ExitSound_None.Index = 0
        Me.mnu_Options_ExitSound_None.Text = "&None"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "-"
        '
        'mnu_Options_ExitSound_Harp
        '
        Me.mnu_Options_ExitSound_Harp.Index = 2
        Me.mnu_Options_ExitSound_Harp.Text = "&Harp"
        '
        'mnu_Options_ExitSound_TestHarp
        '
        Me.mnu_Options_ExitSound_TestHarp.Index = 3
        Me.mnu_Options_ExitSound_TestHarp.Text = "Test Harp"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 4
        Me.MenuItem6.Text = "-"
        '
        'mnu_Options_ExitSound_ThankYou
        '
        Me.mnu_Options_ExitSound_ThankYou.Index = 5
        Me.mnu_Options_ExitSound_ThankYou.Text = "&Thank You"
        '
        'mnu_Options_ExitSound_TestThankYou
        '
        Me.mnu_Options_ExitSound_TestThankYou.Index = 6
        Me.mnu_Options_ExitSound_TestThankYou.Text = "Test Thank You"
        '
        'mnu_Options_Top10Sound
        '
        Me.mnu_Options_Top10Sound.Index = 9
        Me.mnu_Options_Top10Sound.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_Top10Sound_None, Me.MenuItem17, Me.mnu_Options_Top10Sound_Default, Me.mnu_Options_Top10Sound_TestDefault})
        Me.mnu_Options_Top10Sound.Text = "Top 1&0 Sound"
        '
        'mnu_Options_Top10Sound_None
        '
        Me.mnu_Options_Top10Sound_None.Index = 0
        Me.mnu_Options_Top10Sound_None.Text = "&None"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 1
        Me.MenuItem17.Text = "-"
        '
        'mnu_Options_Top10Sound_Default
        '
        Me.mnu_Options_Top10Sound_Default.Index = 2
        Me.mnu_Options_Top10Sound_Default.Text = "&Default"
        '
        'mnu_Options_Top10Sound_TestDefault
        '
        Me.mnu_Options_Top10Sound_TestDefault.Index = 3
        Me.mnu_Options_Top10Sound_TestDefault.Text = "Test Default"
        '
        'mnu_Scores
        '
        Me.mnu_Scores.Index = 2
        Me.mnu_Scores.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Scores_GameName, Me.mnu_Scores_Line, Me.mnu_Scores_View, Me.mnu_Scores_Reset})
        Me.mnu_Scores.Text = "&Scores"
        '
        'mnu_Scores_GameName
        '
        Me.mnu_Scores_GameName.Index = 0
        Me.mnu_Scores_GameName.Text = "&Game Name..."
        '
        'mnu_Scores_Line
        '
        Me.mnu_Scores_Line.Index = 1
        Me.mnu_Scores_Line.Text = "-"
        '
        'mnu_Scores_View
        '
        Me.mnu_Scores_View.Index = 2
        Me.mnu_Scores_View.Text = "&View..."
        '
        'mnu_Scores_Reset
        '
        Me.mnu_Scores_Reset.Index = 3
        Me.mnu_Scores_Reset.Text = "&Reset"
        '
        'mnu_Internet
        '
        Me.mnu_Internet.Index = 3
        Me.mnu_Internet.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Internet_BrowserSetup, Me.mnu_Internet_Line_1, Me.mnu_Internet_HowToRegister, Me.mnu_Internet_SupportInfo, Me.mnu_Internet_Line_2, Me.mnu_Internet_VisitWebsite, Me.mnu_Internet_FreeUtility})
        Me.mnu_Internet.Text = "&Internet"
        '
        'mnu_Internet_BrowserSetup
        '
        Me.mnu_Internet_BrowserSetup.Index = 0
        Me.mnu_Internet_BrowserSetup.Text = "&Browser Setup..."
        '
        'mnu_Internet_Line_1
        '
        Me.mnu_Internet_Line_1.Index = 1
        Me.mnu_Internet_Line_1.Text = "-"
        '
        'mnu_Internet_HowToRegister
        '
        Me.mnu_Internet_HowToRegister.Index = 2
        Me.mnu_Internet_HowToRegister.Text = "How To &Register..."
        '
        'mnu_Internet_SupportInfo
        '
        Me.mnu_Internet_SupportInfo.Index = 3
        Me.mnu_Internet_SupportInfo.Text = "&Support Info"
        '
        'mnu_Internet_Line_2
        '
        Me.mnu_Internet_Line_2.Index = 4
        Me.mnu_Internet_Line_2.Text = "-"
        '
        'mnu_Internet_VisitWebsite
        '
        Me.mnu_Internet_VisitWebsite.Index = 5
        Me.mnu_Internet_VisitWebsite.Text = "&Visit Website"
        '
        'mnu_Internet_FreeUtility
        '
        Me.mnu_Internet_FreeUtility.Index = 6
        Me.mnu_Internet_FreeUtility.Text = "&Free Utility"
        '
        'mnu_Help
        '
        Me.mnu_Help.Index = 4
        Me.mnu_Help.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Help_Contents, Me.mnu_Help_RegistrationInfo, Me.mnu_Help_Line, Me.mnu_Help_About})
        Me.mnu_Help.Text = "&Help"
        '
        'mnu_Help_Contents
        '
        Me.mnu_Help_Contents.Index = 0
        Me.mnu_Help_Contents.Text = "&Contents"
        '
        'mnu_Help_RegistrationInfo
        '
        Me.mnu_Help_RegistrationInfo.Index = 1
        Me.mnu_Help_RegistrationInfo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Help_RegistrationInfo_HowTo, Me.MenuItem13, Me.mnu_Help_RegistrationInfo_KeyID})
        Me.mnu_Help_RegistrationInfo.Text = "&Registration Info"
        '
        'mnu_Help_RegistrationInfo_HowTo
        '
        Me.mnu_Help_RegistrationInfo_HowTo.Index = 0
        Me.mnu_Help_RegistrationInfo_HowTo.Text = "&How To..."
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 1
        Me.MenuItem13.Text = "-"
        '
        'mnu_Help_RegistrationInfo_KeyID
        '
        Me.mnu_Help_RegistrationInfo_KeyID.Index = 2
        Me.mnu_Help_RegistrationInfo_KeyID.Text = "&Key ID..."
        '
        'mnu_Help_Line
        '
        Me.mnu_Help_Line.Index = 2
        Me.mnu_Help_Line.Text = "-"
        '
        'mnu_Help_About
        '
        Me.mnu_Help_About.Index = 3
        Me.mnu_Help_About.Text = "&About..."
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cMNU_RandomPuzzle, Me.cMNU_StandardPuzzle, Me.MenuItem3, Me.cMNU_Surrender, Me.MenuItem15, Me.cMNU_GameSupport, Me.cMNU_RegisterInfo})
        '
        'cMNU_RandomPuzzle
        '
        Me.cMNU_RandomPuzzle.Index = 0
        Me.cMNU_RandomPuzzle.Text = "&Random Puzzle"
        '
        'cMNU_StandardPuzzle
        '
        Me.cMNU_StandardPuzzle.Index = 1
        Me.cMNU_StandardPuzzle.Text = "&Standard Puzzle"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "-"
        '
        'cMNU_Surrender
        '
        Me.cMNU_Surrender.Index = 3
        Me.cMNU_Surrender.Text = "Su&rrender"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 4
        Me.MenuItem15.Text = "-"
        '
        'cMNU_GameSupport
        '
        Me.cMNU_GameSupport.Index = 5
        Me.cMNU_GameSupport.Text = "Game Su&pport"
        '
        'cMNU_RegisterInfo
        '
        Me.cMNU_RegisterInfo.Index = 6
        Me.cMNU_RegisterInfo.Text = "Register &Info"
        '
        'pic_KeyFrameLogo
        '
        Me.pic_KeyFrameLogo.BackColor = System.Drawing.Color.Navy
        Me.pic_KeyFrameLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_KeyFrameLogo.Image = CType(resources.GetObject("pic_KeyFrameLogo.Image"), System.Drawing.Image)
        Me.pic_KeyFrameLogo.Location = New System.Drawing.Point(36, 16)
        Me.pic_KeyFrameLogo.Name = "pic_KeyFrameLogo"
        Me.pic_KeyFrameLogo.Size = New System.Drawing.Size(170, 170)
        Me.pic_KeyFrameLogo.TabStop = False
        '
        'pic_KeyFrameMoment
        '
        Me.pic_KeyFrameMoment.BackColor = System.Drawing.Color.Navy
        Me.pic_KeyFrameMoment.Image = CType(resources.GetObject("pic_KeyFrameMoment.Image"), System.Drawing.Image)
        Me.pic_KeyFrameMoment.Location = New System.Drawing.Point(36, 16)
        Me.pic_KeyFrameMoment.Name = "pic_KeyFrameMoment"
        Me.pic_KeyFrameMoment.Size = New System.Drawing.Size(170, 170)
        Me.pic_KeyFrameMoment.TabStop = False
        '
        'pic_KeyFrame
        '
        Me.pic_KeyFrame.BackColor = System.Drawing.Color.Navy
        Me.pic_KeyFrame.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic_K_01, Me.pic_K_02, Me.pic_K_03, Me.pic_K_04, Me.pic_K_05, _
            Me.pic_K_06, Me.pic_K_07, Me.pic_K_08, Me.pic_K_09, Me.pic_K_10, _
            Me.pic_K_11, Me.pic_K_12, Me.pic_K_13, Me.pic_K_14, Me.pic_K_15, _
            Me.pic_K_16, Me.pic_K_17, Me.pic_K_18, Me.pic_K_19, Me.pic_K_20, _
            Me.pic_K_21, Me.pic_K_22, Me.pic_K_23, Me.pic_K_24, Me.pic_K_25})
        Me.pic_KeyFrame.Image = CType(resources.GetObject("pic_KeyFrame.Image"), System.Drawing.Image)
        Me.pic_KeyFrame.Location = New System.Drawing.Point(36, 16)
        Me.pic_KeyFrame.Name = "pic_KeyFrame"
        Me.pic_KeyFrame.Size = New System.Drawing.Size(170, 170)
        Me.pic_KeyFrame.TabStop = False
        '
        'pic_K_01
        '
        Me.pic_K_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_01.Location = New System.Drawing.Point(10, 10)
        Me.pic_K_01.Name = "pic_K_01"
        Me.pic_K_01.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_01.TabStop = False
        '
        'pic_K_02
        '
        Me.pic_K_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_02.Location = New System.Drawing.Point(40, 10)
        Me.pic_K_02.Name = "pic_K_02"
        Me.pic_K_02.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_02.TabStop = False
        '
        'pic_K_03
        '
        Me.pic_K_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_03.Location = New System.Drawing.Point(70, 10)
        Me.pic_K_03.Name = "pic_K_03"
        Me.pic_K_03.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_03.TabStop = False
        '
        'pic_K_04
        '
        Me.pic_K_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_04.Location = New System.Drawing.Point(100, 10)
        Me.pic_K_04.Name = "pic_K_04"
        Me.pic_K_04.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_04.TabStop = False
        '
        'pic_K_05
        '
        Me.pic_K_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_05.Location = New System.Drawing.Point(130, 10)
        Me.pic_K_05.Name = "pic_K_05"
        Me.pic_K_05.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_05.TabStop = False
        '
        'pic_K_06
        '
        Me.pic_K_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_06.Location = New System.Drawing.Point(10, 40)
        Me.pic_K_06.Name = "pic_K_06"
        Me.pic_K_06.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_06.TabStop = False
        '
        'pic_K_07
        '
        Me.pic_K_07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_07.Location = New System.Drawing.Point(40, 40)
        Me.pic_K_07.Name = "pic_K_07"
        Me.pic_K_07.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_07.TabStop = False
        '
        'pic_K_08
        '
        Me.pic_K_08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_08.Location = New System.Drawing.Point(70, 40)
        Me.pic_K_08.Name = "pic_K_08"
        Me.pic_K_08.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_08.TabStop = False
        '
        'pic_K_09
        '
        Me.pic_K_09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_09.Location = New System.Drawing.Point(100, 40)
        Me.pic_K_09.Name = "pic_K_09"
        Me.pic_K_09.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_09.TabStop = False
        '
        'pic_K_10
        '
        Me.pic_K_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_10.Location = New System.Drawing.Point(130, 40)
        Me.pic_K_10.Name = "pic_K_10"
        Me.pic_K_10.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_10.TabStop = False
        '
        'pic_K_11
        '
        Me.pic_K_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_11.Location = New System.Drawing.Point(10, 70)
        Me.pic_K_11.Name = "pic_K_11"
        Me.pic_K_11.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_11.TabStop = False
        '
        'pic_K_12
        '
        Me.pic_K_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_12.Location = New System.Drawing.Point(40, 70)
        Me.pic_K_12.Name = "pic_K_12"
        Me.pic_K_12.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_12.TabStop = False
        '
        'pic_K_13
        '
        Me.pic_K_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_13.Location = New System.Drawing.Point(70, 70)
        Me.pic_K_13.Name = "pic_K_13"
        Me.pic_K_13.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_13.TabStop = False
        '
        'pic_K_14
        '
        Me.pic_K_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_14.Location = New System.Drawing.Point(100, 70)
        Me.pic_K_14.Name = "pic_K_14"
        Me.pic_K_14.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_14.TabStop = False
        '
        'pic_K_15
        '
        Me.pic_K_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_15.Location = New System.Drawing.Point(130, 70)
        Me.pic_K_15.Name = "pic_K_15"
        Me.pic_K_15.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_15.TabStop = False
        '
        'pic_K_16
        '
        Me.pic_K_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_16.Location = New System.Drawing.Point(10, 100)
        Me.pic_K_16.Name = "pic_K_16"
        Me.pic_K_16.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_16.TabStop = False
        '
        'pic_K_17
        '
        Me.pic_K_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_17.Location = New System.Drawing.Point(40, 100)
        Me.pic_K_17.Name = "pic_K_17"
        Me.pic_K_17.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_17.TabStop = False
        '
        'pic_K_18
        '
        Me.pic_K_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_18.Location = New System.Drawing.Point(70, 100)
        Me.pic_K_18.Name = "pic_K_18"
        Me.pic_K_18.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_18.TabStop = False
        '
        'pic_K_19
        '
        Me.pic_K_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_19.Location = New System.Drawing.Point(100, 100)
        Me.pic_K_19.Name = "pic_K_19"
        Me.pic_K_19.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_19.TabStop = False
        '
        'pic_K_20
        '
        Me.pic_K_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_20.Location = New System.Drawing.Point(130, 100)
        Me.pic_K_20.Name = "pic_K_20"
        Me.pic_K_20.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_20.TabStop = False
        '
        'pic_K_21
        '
        Me.pic_K_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_21.Location = New System.Drawing.Point(10, 130)
        Me.pic_K_21.Name = "pic_K_21"
        Me.pic_K_21.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_21.TabStop = False
        '
        'pic_K_22
        '
        Me.pic_K_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_22.Location = New System.Drawing.Point(40, 130)
        Me.pic_K_22.Name = "pic_K_22"
        Me.pic_K_22.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_22.TabStop = False
        '
        'pic_K_23
        '
        Me.pic_K_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_23.Location = New System.Drawing.Point(70, 130)
        Me.pic_K_23.Name = "pic_K_23"
        Me.pic_K_23.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_23.TabStop = False
        '
        'pic_K_24
        '
        Me.pic_K_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_24.Location = New System.Drawing.Point(100, 130)
        Me.pic_K_24.Name = "pic_K_24"
        Me.pic_K_24.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_24.TabStop = False
        '
        'pic_K_25
        '
        Me.pic_K_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_K_25.Location = New System.Drawing.Point(130, 130)
        Me.pic_K_25.Name = "pic_K_25"
        Me.pic_K_25.Size = New System.Drawing.Size(30, 30)
        Me.pic_K_25.TabStop = False
        '
        'pic_FreeGames
        '
        Me.pic_FreeGames.BackColor = System.Drawing.Color.Black
        Me.pic_FreeGames.Controls.Add(Me.lbl_FreeGames)
        Me.pic_FreeGames.Image = CType(resources.GetObject("pic_FreeGames.Image"), System.Drawing.Image)
        Me.pic_FreeGames.Location = New System.Drawing.Point(36, 230)
        Me.pic_FreeGames.Name = "pic_FreeGames"
        Me.pic_FreeGames.Size = New System.Drawing.Size(170, 36)
        Me.pic_FreeGames.TabStop = False
        '
        'lbl_FreeGames
        '
        Me.lbl_FreeGames.BackColor = System.Drawing.Color.Black
        Me.lbl_FreeGames.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FreeGames.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_FreeGames.Location = New System.Drawing.Point(8, 8)
        Me.lbl_FreeGames.Name = "lbl_FreeGames"
        Me.lbl_FreeGames.Size = New System.Drawing.Size(154, 20)
        Me.lbl_FreeGames.Text = "25"
        Me.lbl_FreeGames.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_GamePanel
        '
        Me.pic_GamePanel.BackColor = System.Drawing.Color.Black
        Me.pic_GamePanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbl_PlayersName, Me.lbl_TimeDisplay, Me.lbl_Moves, Me.lbl_Bonus, Me.lbl_Score})
        Me.pic_GamePanel.Image = CType(resources.GetObject("pic_GamePanel.Image"), System.Drawing.Image)
        Me.pic_GamePanel.Location = New System.Drawing.Point(36, 276)
        Me.pic_GamePanel.Name = "pic_GamePanel"
        Me.pic_GamePanel.Size = New System.Drawing.Size(170, 106)
        Me.pic_GamePanel.TabStop = False
        '
        'lbl_PlayersName
        '
        Me.lbl_PlayersName.BackColor = System.Drawing.Color.Black
        Me.lbl_PlayersName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PlayersName.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_PlayersName.Location = New System.Drawing.Point(8, 6)
        Me.lbl_PlayersName.Name = "lbl_PlayersName"
        Me.lbl_PlayersName.Size = New System.Drawing.Size(154, 18)
        Me.lbl_PlayersName.Text = "Player"
        Me.lbl_PlayersName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TimeDisplay
        '
        Me.lbl_TimeDisplay.BackColor = System.Drawing.Color.Black
        Me.lbl_TimeDisplay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TimeDisplay.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_TimeDisplay.Location = New System.Drawing.Point(8, 25)
        Me.lbl_TimeDisplay.Name = "lbl_TimeDisplay"
        Me.lbl_TimeDisplay.Size = New System.Drawing.Size(154, 18)
        Me.lbl_TimeDisplay.Text = "00:00"
        Me.lbl_TimeDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Moves
        '
        Me.lbl_Moves.BackColor = System.Drawing.Color.Black
        Me.lbl_Moves.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Moves.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_Moves.Location = New System.Drawing.Point(8, 44)
        Me.lbl_Moves.Name = "lbl_Moves"
        Me.lbl_Moves.Size = New System.Drawing.Size(154, 18)
        Me.lbl_Moves.Text = "0"
        Me.lbl_Moves.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Bonus
        '
        Me.lbl_Bonus.BackColor = System.Drawing.Color.Black
        Me.lbl_Bonus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Bonus.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_Bonus.Location = New System.Drawing.Point(8, 63)
        Me.lbl_Bonus.Name = "lbl_Bonus"
        Me.lbl_Bonus.Size = New System.Drawing.Size(154, 18)
        Me.lbl_Bonus.Text = "0"
        Me.lbl_Bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Score
        '
        Me.lbl_Score.BackColor = System.Drawing.Color.Black
        Me.lbl_Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_Score.Location = New System.Drawing.Point(8, 82)
        Me.lbl_Score.Name = "lbl_Score"
        Me.lbl_Score.Size = New System.Drawing.Size(154, 18)
        Me.lbl_Score.Text = "0"
        Me.lbl_Score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_Winner
        '
        Me.pic_Winner.BackColor = System.Drawing.Color.Gold
        Me.pic_Winner.Image = CType(resources.GetObject("pic_Winner.Image"), System.Drawing.Image)
        Me.pic_Winner.Location = New System.Drawing.Point(305, 91)
        Me.pic_Winner.Name = "pic_Winner"
        Me.pic_Winner.Size = New System.Drawing.Size(200, 200)
        Me.pic_Winner.TabStop = False
        Me.pic_Winner.Visible = False
        '
        'pic_Frame
        '
        Me.pic_Frame.BackColor = System.Drawing.Color.Navy
        Me.pic_Frame.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic_01, Me.pic_02, Me.pic_03, Me.pic_04, Me.pic_05, _
            Me.pic_06, Me.pic_07, Me.pic_08, Me.pic_09, Me.pic_10, _
            Me.pic_11, Me.pic_12, Me.pic_13, Me.pic_14, Me.pic_15, _
            Me.pic_16, Me.pic_17, Me.pic_18, Me.pic_19, Me.pic_20, _
            Me.pic_21, Me.pic_22, Me.pic_23, Me.pic_24, Me.pic_25})
        Me.pic_Frame.Image = CType(resources.GetObject("pic_Frame.Image"), System.Drawing.Image)
        Me.pic_Frame.Location = New System.Drawing.Point(230, 16)
        Me.pic_Frame.Name = "pic_Frame"
        Me.pic_Frame.Size = New System.Drawing.Size(350, 350)
        Me.pic_Frame.TabStop = False
        '
        'pic_01
        '
        Me.pic_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_01.Location = New System.Drawing.Point(15, 15)
        Me.pic_01.Name = "pic_01"
        Me.pic_01.Size = New System.Drawing.Size(64, 64)
        Me.pic_01.TabStop = False
        '
        'pic_02
        '
        Me.pic_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_02.Location = New System.Drawing.Point(79, 15)
        Me.pic_02.Name = "pic_02"
        Me.pic_02.Size = New System.Drawing.Size(64, 64)
        Me.pic_02.TabStop = False
        '
        'pic_03
        '
        Me.pic_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_03.Location = New System.Drawing.Point(143, 15)
        Me.pic_03.Name = "pic_03"
        Me.pic_03.Size = New System.Drawing.Size(64, 64)
        Me.pic_03.TabStop = False
        '
        'pic_04
        '
        Me.pic_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_04.Location = New System.Drawing.Point(207, 15)
        Me.pic_04.Name = "pic_04"
        Me.pic_04.Size = New System.Drawing.Size(64, 64)
        Me.pic_04.TabStop = False
        '
        'pic_05
        '
        Me.pic_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_05.Location = New System.Drawing.Point(271, 15)
        Me.pic_05.Name = "pic_05"
        Me.pic_05.Size = New System.Drawing.Size(64, 64)
        Me.pic_05.TabStop = False
        '
        'pic_06
        '
        Me.pic_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_06.Location = New System.Drawing.Point(15, 79)
        Me.pic_06.Name = "pic_06"
        Me.pic_06.Size = New System.Drawing.Size(64, 64)
        Me.pic_06.TabStop = False
        '
        'pic_07
        '
        Me.pic_07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_07.Location = New System.Drawing.Point(79, 79)
        Me.pic_07.Name = "pic_07"
        Me.pic_07.Size = New System.Drawing.Size(64, 64)
        Me.pic_07.TabStop = False
        '
        'pic_08
        '
        Me.pic_08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_08.Location = New System.Drawing.Point(143, 79)
        Me.pic_08.Name = "pic_08"
        Me.pic_08.Size = New System.Drawing.Size(64, 64)
        Me.pic_08.TabStop = False
        '
        'pic_09
        '
        Me.pic_09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_09.Location = New System.Drawing.Point(207, 79)
        Me.pic_09.Name = "pic_09"
        Me.pic_09.Size = New System.Drawing.Size(64, 64)
        Me.pic_09.TabStop = False
        '
        'pic_10
        '
        Me.pic_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_10.Location = New System.Drawing.Point(271, 79)
        Me.pic_10.Name = "pic_10"
        Me.pic_10.Size = New System.Drawing.Size(64, 64)
        Me.pic_10.TabStop = False
        '
        'pic_11
        '
        Me.pic_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_11.Location = New System.Drawing.Point(15, 143)
        Me.pic_11.Name = "pic_11"
        Me.pic_11.Size = New System.Drawing.Size(64, 64)
        Me.pic_11.TabStop = False
        '
        'pic_12
        '
        Me.pic_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_12.Location = New System.Drawing.Point(79, 143)
        Me.pic_12.Name = "pic_12"
        Me.pic_12.Size = New System.Drawing.Size(64, 64)
        Me.pic_12.TabStop = False
        '
        'pic_13
        '
        Me.pic_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_13.Location = New System.Drawing.Point(143, 143)
        Me.pic_13.Name = "pic_13"
        Me.pic_13.Size = New System.Drawing.Size(64, 64)
        Me.pic_13.TabStop = False
        '
        'pic_14
        '
        Me.pic_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_14.Location = New System.Drawing.Point(207, 143)
        Me.pic_14.Name = "pic_14"
        Me.pic_14.Size = New System.Drawing.Size(64, 64)
        Me.pic_14.TabStop = False
        '
        'pic_15
        '
        Me.pic_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_15.Location = New System.Drawing.Point(271, 143)
        Me.pic_15.Name = "pic_15"
        Me.pic_15.Size = New System.Drawing.Size(64, 64)
        Me.pic_15.TabStop = False
        '
        'pic_16
        '
        Me.pic_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_16.Location = New System.Drawing.Point(15, 207)
        Me.pic_16.Name = "pic_16"
        Me.pic_16.Size = New System.Drawing.Size(64, 64)
        Me.pic_16.TabStop = False
        '
        'pic_17
        '
        Me.pic_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_17.Location = New System.Drawing.Point(79, 207)
        Me.pic_17.Name = "pic_17"
        Me.pic_17.Size = New System.Drawing.Size(64, 64)
        Me.pic_17.TabStop = False
        '
        'pic_18
        '
        Me.pic_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_18.Location = New System.Drawing.Point(143, 207)
        Me.pic_18.Name = "pic_18"
        Me.pic_18.Size = New System.Drawing.Size(64, 64)
        Me.pic_18.TabStop = False
        '
        'pic_19
        '
        Me.pic_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_19.Location = New System.Drawing.Point(207, 207)
        Me.pic_19.Name = "pic_19"
        Me.pic_19.Size = New System.Drawing.Size(64, 64)
        Me.pic_19.TabStop = False
        '
        'pic_20
        '
        Me.pic_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_20.Location = New System.Drawing.Point(271, 207)
        Me.pic_20.Name = "pic_20"
        Me.pic_20.Size = New System.Drawing.Size(64, 64)
        Me.pic_20.TabStop = False
        '
        'pic_21
        '
        Me.pic_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_21.Location = New System.Drawing.Point(15, 271)
        Me.pic_21.Name = "pic_21"
        Me.pic_21.Size = New System.Drawing.Size(64, 64)
        Me.pic_21.TabStop = False
        '
        'pic_22
        '
        Me.pic_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_22.Location = New System.Drawing.Point(79, 271)
        Me.pic_22.Name = "pic_22"
        Me.pic_22.Size = New System.Drawing.Size(64, 64)
        Me.pic_22.TabStop = False
        '
        'pic_23
        '
        Me.pic_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_23.Location = New System.Drawing.Point(143, 271)
        Me.pic_23.Name = "pic_23"
        Me.pic_23.Size = New System.Drawing.Size(64, 64)
        Me.pic_23.TabStop = False
        '
        'pic_24
        '
        Me.pic_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_24.Location = New System.Drawing.Point(207, 271)
        Me.pic_24.Name = "pic_24"
        Me.pic_24.Size = New System.Drawing.Size(64, 64)
        Me.pic_24.TabStop = False
        '
        'pic_25
        '
        Me.pic_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_25.Image = CType(resources.GetObject("pic_25.Image"), System.Drawing.Image)
        Me.pic_25.Location = New System.Drawing.Point(271, 271)
        Me.pic_25.Name = "pic_25"
        Me.pic_25.Size = New System.Drawing.Size(64, 64)
        Me.pic_25.TabStop = False
        '
        'pic_Black
        '
        Me.pic_Black.Image = CType(resources.GetObject("pic_Black.Image"), System.Drawing.Image)
        Me.pic_Black.Location = New System.Drawing.Point(0, 0)
        Me.pic_Black.Name = "pic_Black"
        Me.pic_Black.Size = New System.Drawing.Size(64, 64)
        Me.pic_Black.TabStop = False
        Me.pic_Black.Visible = False
        '
        'pic_TempTile
        '
        Me.pic_TempTile.Location = New System.Drawing.Point(0, 0)
        Me.pic_TempTile.Name = "pic_TempTile"
        Me.pic_TempTile.Size = New System.Drawing.Size(64, 64)
        Me.pic_TempTile.TabStop = False
        Me.pic_TempTile.Visible = False
        '
        'Timer_Display
        '
        Me.Timer_Display.Interval = 500
        '
        'Timer_Won
        '
        Me.Timer_Won.Interval = 100
        '
        'Timer_Move
        '
        Me.Timer_Move.Interval = 100
        '
        'Timer_Random
        '
        Me.Timer_Random.Interval = 100
        '
        'Timer_Standard
        '
        Me.Timer_Standard.Interval = 100
        '
        'Timer_GameName
        '
        Me.Timer_GameName.Interval = 100
        '
        'Timer_ChangeLogo
        '
        Me.Timer_ChangeLogo.Interval = 100
        '
        'Timer_ChangeFrames
        '
        Me.Timer_ChangeFrames.Interval = 100
        '
        'Timer_SecurityAlert
        '
        Me.Timer_SecurityAlert.Interval = 100
        '
        'Timer_Reinstalled
        '
        Me.Timer_Reinstalled.Interval = 100
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(600, 398)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic_KeyFrameLogo, Me.pic_KeyFrameMoment, Me.pic_KeyFrame, Me.pic_FreeGames, Me.pic_GamePanel, _
            Me.pic_Winner, Me.pic_Frame, Me.pic_Black, Me.pic_TempTile})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Super Slide 'Em"
        Me.pic_Frame.ResumeLayout(False)
        Me.pic_KeyFrame.ResumeLayout(False)
        Me.pic_GamePanel.ResumeLayout(False)
        Me.pic_FreeGames.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
