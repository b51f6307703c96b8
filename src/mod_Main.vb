' Holds the program's shared state as module-wide fields, loads saved settings at startup, shows
' the main form, and on exit saves those settings and plays a closing sound. Main reads info.dat
' and browser.dat field by field, and EndGame writes the same fields back in the same order, so
' the two lists must change together. The free-game count is kept on disk multiplied by 20 and
' divided on load. Marker files under a fixed folder at the drive root set Reinstalled,
' SecurityAlert and FreeOver at startup, and EndGame creates the second marker. PlayWAVfile plays
' a named file from the WAV folder when Sound is on.
Option Strict On                                'Force strict(no late binding)
Imports System.IO

Module mod_Main

    ' Create a new copy of the form to be used later
    '---------------------------------------------------------------------------------
    Public MainForm As New Form1()
    ' Create a forms for the different graphics images
    '---------------------------------------------------------------------------------
    Public Form_G_1 As New Form_Graphics_1()
    ''' <summary>
    ''' Each graphics form is a single shared instance created up front, so its state persists
    ''' between showings.
    ''' </summary>
    Public Form_G_2 As New Form_Graphics_2()
    Public Form_G_3 As New Form_Graphics_3()
    Public Form_G_4 As New Form_Graphics_4()
    Public Form_G_5 As New Form_Graphics_5()
    Public Form_G_6 As New Form_Graphics_6()
    ' Other forms used later
    '---------------------------------------------------------------------------------
    Public BackgroundForm As New frm_Backgrounds()
    Public BackgroundColorForm As New frm_Colors()
    Public BrowserForm As New frm_Browser_Setup()       'Player's Worldwide Web Browser
    Public ScoresForm As New frm_Scores()
    Public AboutForm As New frm_About
    Public RegisterForm As New frm_Register()
    Public RegKeyIDForm As New frm_RegKeyID()
    Public GraphicsForm As New frm_GameGraphics()
    Public FrameForm As New Form_Frame_Color()
    '
    '
    'Sound Code
    Private Const SND_SYNC As Integer = &H0                         'Play synchronously (default)
    Private Const SND_ASYNC As Integer = &H1                        'Play asynchronously
    Private Const SND_NODEFAULT As Integer = &H2                    'Silence not default, if sound not found
    Private Const SND_LOOP As Integer = &H8                         'Loop the sound until next sndPlaySound
    Private Const SND_NOSTOP As Integer = &H10                      'Don't stop any currently playing sound
    Private Const SND_NOWAIT As Integer = &H2000                    'Don't wait if the driver is busy
    Private Const SND_ALIAS As Integer = &H10000                    'Name is a WIN.INI [sounds] entry
    '
    Public WAV_FileName As String
    '
    Public strChar As String
    Public strTemp As String
    Public SqTemp1 As String
    Public SqTemp2 As String
    ''' <summary>
    ''' Because these counters are module-wide, every method that uses one shares the same variable.
    ''' </summary>
    Public I As Integer                                             'Loop Counter - First Dimension
    Public J As Integer                                             'Loop Counter - Second Dimension
    Public K As Integer                                             'Loop Counter - All Squares
    Public L As Integer                                             'Loop Counter - 24 Squares
    Public Z As Integer                                             'Loop Counter - Squares Moved
    Public ThisHr As String
    Public ThisMin As String
    Public ThisSec As String
    Public NumTime As Integer
    Public NumHr As Integer                                         'Number of Hours
    Public NumMin As Integer                                        'Number of Minutes
    Public NumSec As Integer                                        'Number of Seconds '
    Public ElapsedTime As Integer                                   'audio Countdown Timer
    Public TimeStarted As Double
    Public TimeNow As Double                                       'Number of Total Seconds
    '
    Public BlackSquare As Integer                                  'Which Square is Black
    Public Game As String                                          'Game Mode
    Public GamePattern As Integer                                  'Game Pattern
    Public SecurityAlert As Boolean                                'File or Directory Missing
    Public strAllKeys As String                                    'All Keys Entered?
    Public strAllTiles As String                                   'All Tiles Entered?
    '
    Public NL As Object = vbCrLf
    Public strPath As String
    '
    Public UseColor As Boolean
    Public UseTexture As Boolean
    Public Sound As Boolean                                         'Sound
    Public Background As Integer                                    'Background Graphic
    Public BackgroundColor As Integer                               'Background Color
    Public ExitSound As Integer                                     'Exit Sound
    Public FirstGame As Boolean                                     'First Puzzle
    Public FreeGames As Integer                                     'Free Puzzles
    Public FreeOver As Boolean                                      'Free Games Completed?
    Public PlayersName As String                                    'User's Name
    Public RegisteredVersion As Boolean                             'Full Version
    Public Reinstalled As Boolean                                   'Reinstalled
    Public TileGraphics As Integer                                  'Tile Graphics
    Public WinSound As Integer                                      'Winning Sound
    Public TileSound As Integer                                     'Tile Sound
    Public Level As Integer                                         'Puzzle Difficulty Level
    Public Top10Sound As Integer                                    'Top Ten Sound
    Public FrameColor As Integer                                    'Game Frame Color
    Public BrowserPath As String                                    'Player's Path
    Public RegisteredName As String
    Public RegisteredKeyID As String

    Public Bonus As Integer = 0

    Public FirstPuzzle As Boolean = True

    Public GameInProgress As Boolean = False

    Public Games_Played As Integer = 0

    Public MinutesPlayed As Integer = 0

    Public Moves As Integer = 0

    Public MovesBonus As Integer = 0

    Public Score As Integer = 0

    Public SwapTiles As Boolean = False

    Public Surrender As Boolean = False

    Public TimerBonus As Integer = 0

    Public TotalBonus As Integer = 0

    Public Winner As Boolean = False

    Public K01 As Integer
    Public K02 As Integer
    Public K03 As Integer
    Public K04 As Integer
    Public K05 As Integer
    Public K06 As Integer
    Public K07 As Integer
    Public K08 As Integer
    Public K09 As Integer
    Public K10 As Integer
    Public K11 As Integer
    Public K12 As Integer
    Public K13 As Integer
    Public K14 As Integer
    Public K15 As Integer
    Public K16 As Integer
    Public K17 As Integer
    Public K18 As Integer
    Public K19 As Integer
    Public K20 As Integer
    Public K21 As Integer
    Public K22 As Integer
    Public K23 As Integer
    Public K24 As Integer
    Public K25 As Integer

    Public T01 As Integer
    Public T02 As Integer
    Public T03 As Integer
    Public T04 As Integer
    Public T05 As Integer
    Public T06 As Integer
    Public T07 As Integer
    Public T08 As Integer
    Public T09 As Integer
    Public T10 As Integer
    Public T11 As Integer
    Public T12 As Integer
    Public T13 As Integer
    Public T14 As Integer
    Public T15 As Integer
    Public T16 As Integer
    Public T17 As Integer
    Public T18 As Integer
    Public T19 As Integer
    Public T20 As Integer
    Public T21 As Integer
    Public T22 As Integer
    Public T23 As Integer
    Public T24 As Integer
    Public T25 As Integer
    '
    '
    Public Declare Auto Function sndPlaySound Lib "WINMM.DLL" (ByVal FileName As String, ByVal Options As Integer) As Integer

    '
    Sub Main()
        Dim bolTrue As Boolean = True
        ' Data paths are built from the current working directory, not the executable's folder, so
        ' starting from another directory makes the FileOpen calls below fail.
        strPath = CurDir()
        ' Input reads delimited fields strictly in order; this sequence must match the Write
        ' sequence in EndGame, and a missing file raises an error that nothing here catches.
        FileOpen(1, strPath & "\Data\info.dat", OpenMode.Input)
        Input(1, Sound)
        Input(1, Background)
        Input(1, BackgroundColor)
        Input(1, ExitSound)
        Input(1, FirstGame)
        Input(1, FreeGames)
        Input(1, FreeOver)
        Input(1, PlayersName)
        Input(1, RegisteredVersion)
        Input(1, Reinstalled)
        Input(1, TileGraphics)
        Input(1, WinSound)
        Input(1, TileSound)
        Input(1, Level)
        Input(1, Top10Sound)
        Input(1, FrameColor)
        FileClose(1)

        ' The stored count is divided by 20. For example, a stored 60 gives 3, and a stored 30
        ' gives 1.5, which CInt rounds to 2. Zero and negative values are left as they are.
        If FreeGames > 0 Then
            FreeGames = CInt(FreeGames / 20)
        End If

        FileOpen(2, strPath & "\Data\browser.dat", OpenMode.Input)
        Input(2, BrowserPath)
        FileClose(2)

        ' On the first game a marker file is either found, which marks a reinstall, or created. On
        ' later games its absence raises SecurityAlert.
        If FirstGame = bolTrue Then
            ' An unregistered copy that finds the marker left by an earlier run is flagged as
            ' reinstalled, so no new marker is written.
            If (RegisteredVersion = False) And (Reinstalled = False) Then
                If File.Exists("/Program Files/xTempFiles/MS-SSE-001.DAT") Then
                    Reinstalled = True
                End If
            End If
            'If first game of demo
            If Reinstalled <> bolTrue Then
                ' CreateDirectory does nothing if the folder already exists. The leading slash
                ' roots the path at the current drive.
                Directory.CreateDirectory("/Program Files/xTempFiles")
                FileOpen(5, "/Program Files/xTempFiles/MS-SSE-001.DAT", OpenMode.Output)
                Write(5, Chr(182) & Chr(141) & Chr(141) & " " & Chr(141) & _
                    "^^   " & Chr(172) & " " & Chr(141) & " " & Chr(177) & Chr(141))
                FileClose(5)
                '
                FirstGame = False
            End If
        Else
            ' Only the flag is set here; acting on it is left to code outside this module.
            If Not File.Exists("/Program Files/xTempFiles/MS-SSE-001.DAT") Then SecurityAlert = True
        End If
        If (RegisteredVersion = False) Then
            ' The second marker forces FreeOver for an unregistered copy, whatever info.dat says.
            If File.Exists("/Program Files/xTempFiles/MS-SSE-002.DAT") Then FreeOver = True
        End If
        ' Blocks until the main form closes, so Main returns only after that.
        MainForm.ShowDialog()
    End Sub
    '
    Public Sub EndGame()
        ' A count of -1 makes EndGame set FreeOver, reset the count to 0 and create the second
        ' marker file, all before the settings are saved.
        If FreeGames = -1 Then
            FreeOver = True
            FreeGames = 0
            FileOpen(5, "/Program Files/xTempFiles/MS-SSE-002.DAT", OpenMode.Output)
            Write(5, Chr(141) & " " & Chr(141) & "  " & Chr(141) & "||  " & Chr(141))
            FileClose(5)
        End If
        If FreeGames > 0 Then
            ' Reverses the load-time scaling; 3 is saved as 60.
            FreeGames = FreeGames * 20
        End If
        ' Output mode truncates the file, then writes the fields in the same order Main reads
        ' them.
        FileOpen(1, strPath & "\Data\info.dat", OpenMode.Output)
        Write(1, Sound)
        Write(1, Background)
        Write(1, BackgroundColor)
        Write(1, ExitSound)
        Write(1, FirstGame)
        Write(1, FreeGames)
        Write(1, FreeOver)
        Write(1, PlayersName)
        Write(1, RegisteredVersion)
        Write(1, Reinstalled)
        Write(1, TileGraphics)
        Write(1, WinSound)
        Write(1, TileSound)
        Write(1, Level)
        Write(1, Top10Sound)
        Write(1, FrameColor)
        FileClose(1)

        FileOpen(2, strPath & "\Data\browser.dat", OpenMode.Output)
        Write(2, BrowserPath)
        FileClose(2)
        '
        If ExitSound = 2 Then
            WAV_FileName = "harp.wav"
            PlayWAVfile()
        ElseIf ExitSound = 3 Then
            WAV_FileName = "thank-you.wav"
            PlayWAVfile()
        End If
        End
    End Sub
    '
    '
    Public Sub PlayWAVfile()
        ' With Sound off nothing happens and WAV_FileName keeps its bare name.
        If Sound Then
            WAV_FileName = strPath & "/WAV/" & WAV_FileName
            ' SND_SYNC blocks the caller until the sound finishes playing.
            sndPlaySound(WAV_FileName, SND_SYNC)
        End If
    End Sub
    '
    '

    '
End Module
