Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one Windows Forms thread, where the game's forms and timers live, and answers
''' the game's modal dialogs (MsgBox, InputBox, its own forms) as a player would.
''' </summary>
Module UI
    Private Host As Control
    Private ReadOnly Ready As New ManualResetEvent(False)
    Public Dir As String
    ''' <summary>Title and text of every dialog answered, in order.</summary>
    Public Seen As New List(Of String)

    Public Sub Run(ByVal Body As Action)
        If Host Is Nothing Then
            Dim T As New Thread(Sub()
                                    Host = New Control()
                                    Host.CreateControl()
                                    Ready.Set()
                                    Application.Run()
                                End Sub)
            T.IsBackground = True
            T.SetApartmentState(ApartmentState.STA)
            T.Start()
            Ready.WaitOne()
        End If
        Dim Failure As Exception = Nothing
        Dim Finished = Host.BeginInvoke(New MethodInvoker(Sub()
                                                              Try
                                                                  Seen.Clear()
                                                                  Fresh()
                                                                  Body()
                                                              Catch ex As Exception
                                                                  Failure = ex
                                                              End Try
                                                          End Sub))
        Assert.True(Finished.AsyncWaitHandle.WaitOne(60000), "the game is stuck, a dialog is left open")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>
    ''' Before each test: a fresh copy of the shipped Data and WAV folders, which the game reads
    ''' through strPath, an unregistered copy between games, and the main window shown and quiet.
    ''' </summary>
    Private Sub Fresh()
        Dim Here As String = AppDomain.CurrentDomain.BaseDirectory
        If Dir IsNot Nothing Then Directory.Delete(Dir, True)
        Dir = Path.Combine(Path.GetTempPath(), "slideem-" & Guid.NewGuid().ToString("N"))
        For Each Folder In {"Data", "WAV"}
            Directory.CreateDirectory(Path.Combine(Dir, Folder))
            For Each F In Directory.GetFiles(Path.Combine(Here, Folder))
                File.Copy(F, Path.Combine(Dir, Folder, Path.GetFileName(F)))
            Next
        Next
        ChDir(Dir)
        strPath = Dir
        RegisteredVersion = False : FreeOver = False : Reinstalled = False : SecurityAlert = False
        GameInProgress = False : Winner = False : Surrender = False : FirstPuzzle = True
        FreeGames = 20 : Games_Played = 0 : Level = 1 : TileGraphics = 1 : FrameColor = 1
        Sound = True : TileSound = 2 : WinSound = 2 : ExitSound = 1 : Top10Sound = 2
        PlayersName = "Tester" : BrowserPath = ""
        If Not MainForm.Visible Then MainForm.Show()
        For Each T In {MainForm.Timer_Display, MainForm.Timer_Won, MainForm.Timer_Move, MainForm.Timer_Random, MainForm.Timer_Standard,
                       MainForm.Timer_GameName, MainForm.Timer_ChangeLogo, MainForm.Timer_ChangeFrames, MainForm.Timer_SecurityAlert, MainForm.Timer_Reinstalled}
            T.Enabled = False
        Next
    End Sub

    ''' <summary>Lets the game's timers and events run until Done is true (or two seconds pass).</summary>
    Public Sub WaitFor(ByVal Done As Func(Of Boolean))
        Dim Limit As Date = Now.AddSeconds(2)
        Do Until Done() OrElse Now > Limit
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Assert.True(Done(), "timed out")
    End Sub

    ''' <summary>
    ''' Answers the next modal dialogs in turn. Each answer is "button" or "text|button": the text goes
    ''' into the dialog's first text box, then the button with that caption is pressed. A Sub(F As
    ''' Form) answer is called with the dialog instead.
    ''' </summary>
    Public Sub Answer(ByVal ParamArray Answers() As Object)
        Dim Queue As New Queue(Of Object)(Answers)
        Dim Last As Form = Nothing
        Dim T As New Windows.Forms.Timer With {.Interval = 30}
        AddHandler T.Tick, Sub()
                               Dim Top As Form = Nothing
                               For Each F As Form In Application.OpenForms
                                   If F.Modal AndAlso F.Visible Then Top = F
                               Next
                               If Top Is Nothing OrElse Top Is Last OrElse Queue.Count = 0 Then Exit Sub
                               Last = Top
                               Dim Texts = AllControls(Top).ConvertAll(Function(C) C.Text)
                               For Each Field In Top.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                                   If Field.FieldType Is GetType(String) Then Texts.Add(CStr(Field.GetValue(Top)))
                               Next
                               Seen.Add(Top.Text & ": " & String.Join(" ", Texts))
                               Dim Reply As Object = Queue.Dequeue()
                               If Queue.Count = 0 Then T.Stop()
                               ' Answered after this tick, so that a dialog the answer opens can be answered too.
                               Top.BeginInvoke(New MethodInvoker(Sub()
                                                                     If TypeOf Reply Is [Delegate] Then
                                                                         CType(Reply, [Delegate]).DynamicInvoke(Top)
                                                                         Exit Sub
                                                                     End If
                                                                     Dim Parts() As String = CStr(Reply).Split("|"c)
                                                                     If Parts.Length = 2 Then AllControls(Top).Find(Function(C) TypeOf C Is TextBox).Text = Parts(0)
                                                                     Press(Top, Parts(Parts.Length - 1))
                                                                 End Sub))
                           End Sub
        T.Start()
    End Sub

    Public Sub Press(ByVal Dialog As Form, ByVal Caption As String)
        CType(AllControls(Dialog).Find(Function(C) TypeOf C Is Button AndAlso C.Text.Replace("&", "") = Caption), Button).PerformClick()
    End Sub

    Public Function AllControls(ByVal Parent As Control) As List(Of Control)
        Dim All As New List(Of Control)
        For Each C As Control In Parent.Controls
            All.Add(C)
            All.AddRange(AllControls(C))
        Next
        Return All
    End Function

    ''' <summary>Raises an event of a control or timer through its own On... method, as Windows Forms does.</summary>
    Public Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    ''' <summary>A left-button press on a picture.</summary>
    Public Sub Click(ByVal Picture As PictureBox)
        Raise(Picture, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    ''' <summary>One tick of a game timer.</summary>
    Public Sub Tick(ByVal Timer As Windows.Forms.Timer)
        Raise(Timer, "OnTick", EventArgs.Empty)
    End Sub

    Private ReadOnly Globals As Type = GetType(Form1).Assembly.GetType("Slide_Em.mod_Main")

    ''' <summary>The 25 key ("K") or tile ("T") values of the game, square 1 first.</summary>
    Public Function Board(ByVal Letter As String) As Integer()
        Return Enumerable.Range(1, 25).Select(Function(N) CInt(Globals.GetField(Letter & N.ToString("00")).GetValue(Nothing))).ToArray()
    End Function

    Public Sub SetBoard(ByVal Letter As String, ByVal Values() As Integer)
        For N = 1 To 25
            Globals.GetField(Letter & N.ToString("00")).SetValue(Nothing, Values(N - 1))
        Next
    End Sub

    ''' <summary>Board square N of the main window (pic_NN), or key square N (pic_K_NN).</summary>
    Public Function Square(ByVal N As Integer, Optional ByVal Prefix As String = "pic_") As PictureBox
        Return CType(MainForm.Controls.Find(Prefix & N.ToString("00"), True)(0), PictureBox)
    End Function

    ''' <summary>Starts a game from the Play menu and waits until it runs.</summary>
    Public Sub NewGame(ByVal Item As MenuItem)
        Item.PerformClick()
        WaitFor(Function() GameInProgress)
    End Sub

    ''' <summary>Runs Body with no trial marker on the machine, then puts back what was there.</summary>
    Public Sub WithoutMarkers(ByVal Body As Action)
        Const Markers As String = "/Program Files/xTempFiles"
        Dim Saved As String = Markers & ".saved-by-tests"
        If Directory.Exists(Markers) Then Directory.Move(Markers, Saved)
        Try
            Body()
        Finally
            If Directory.Exists(Markers) Then Directory.Delete(Markers, True)
            If Directory.Exists(Saved) Then Directory.Move(Saved, Markers)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the program as a player does (Sub Main, on a new main window) with the settings file
    ''' given; OnWindow sees the window as it shows, then the window is closed.
    ''' </summary>
    Public Sub Start(ByVal Info As String, ByVal OnWindow As Action)
        File.WriteAllText(Path.Combine(Dir, "Data", "info.dat"), Info)
        MainForm.Dispose()
        MainForm = New Form1()
        Answer(Sub(F As Form)
                   OnWindow()
                   F.Close()
               End Sub)
        mod_Main.Main()
    End Sub
End Module
