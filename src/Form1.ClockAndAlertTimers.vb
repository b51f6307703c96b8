' Runs the game clock and a set of one-shot alert timers on the form. On each tick the display
' timer reads the wall clock and keeps its first reading in form-level fields. It then shows the
' seconds since that reading as "MM:SS" in lbl_TimeDisplay and records whole minutes in
' MinutesPlayed. At 10 or 20 minutes, depending on Level, and at 30 minutes in any case, it stops
' itself, shows a notice and calls Refresh_Screen. Each other handler disables its own timer on
' its first tick, then either shows a licensing message box or, when Sound is set, plays a sound
' file through PlayWAVfile.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Each tick turns the wall-clock time into seconds since midnight. The first tick after
    ''' NumTime is 0 fixes the start, and every later tick measures ElapsedTime against it before
    ''' the Select picks the label text for that second.
    ''' </summary>
    Private Sub Timer_Display_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Display.Tick

        ' TimeString gives the time as "HH:mm:ss" on a 24-hour clock, so hours, minutes and
        ' seconds are cut out by position below.
        strTemp = TimeString
        ' NumTime 0 marks the first tick of a game. That tick only stores TimeStarted, and the
        ' Select below still runs on the ElapsedTime value it already holds. Setting NumTime back
        ' to 0 makes the next tick take a new start time.
        If NumTime = 0 Then
            ' The first two characters are the hour, such as "14" from "14:05:30", and Int turns
            ' the string into the number 14.
            ThisHr = strTemp.Substring(0, 2)
            ThisHr = Trim(ThisHr)
            NumHr = Int(ThisHr)
            ' The last five characters leave "mm:ss", so the first two of those on the next line
            ' are the minutes.
            ThisMin = strTemp.Substring(Len(strTemp) - 5)
            ThisMin = ThisMin.Substring(0, 2)
            ThisMin = Trim(ThisMin)
            NumMin = Int(ThisMin)
            ' The last two characters of "HH:mm:ss" are the seconds.
            ThisSec = strTemp.Substring(Len(strTemp) - 2)
            ThisSec = Trim(ThisSec)
            NumSec = Int(ThisSec)
            ' Seconds since midnight. For example, 14:05:30 gives 50400 + 300 + 30 = 50730.
            TimeStarted = (NumHr * 3600) + (NumMin * 60) + NumSec
            ' Moves NumTime off 0, so every later tick takes the Else branch and keeps this start
            ' time.
            NumTime = NumTime + 1
        Else
            ' Same parse as the first-tick branch, but the result goes to TimeNow and TimeStarted
            ' stays fixed.
            ThisHr = strTemp.Substring(0, 2)
            ThisHr = Trim(ThisHr)
            NumHr = Int(ThisHr)
            ThisMin = strTemp.Substring(Len(strTemp) - 5)
            ThisMin = ThisMin.Substring(0, 2)
            ThisMin = Trim(ThisMin)
            NumMin = Int(ThisMin)
            ThisSec = strTemp.Substring(Len(strTemp) - 2)
            ThisSec = Trim(ThisSec)
            NumSec = Int(ThisSec)
            TimeNow = (NumHr * 3600) + (NumMin * 60) + NumSec
            ' Handles a game that runs past midnight. Started at 23:59:50 (86390) and now at
            ' 00:00:05 (5), TimeNow becomes 86405, so 15 seconds have elapsed.
            If TimeStarted > TimeNow Then TimeNow = TimeNow + 86400
            ElapsedTime = Int(TimeNow - TimeStarted)
            ' A late tick can miss a minute's first second. The first tick past a minute that
            ' MinutesPlayed has not recorded then stands for that minute mark (the 1-minute mark
            ' records nothing, so this starts at 2 minutes). For example, 601 after 599 is 600.
            If ElapsedTime >= 120 And MinutesPlayed < ElapsedTime \ 60 Then ElapsedTime = ElapsedTime - ElapsedTime Mod 60
        End If

        ' Each minute has three cases. The exact minute mark prints "MM:00" and records the
        ' minute, seconds 1 to 9 get a leading zero, and seconds 10 to 59 print as they are. For
        ' example, 605 shows "10:05" and 615 shows "10:15". MinutesPlayed and the level stops
        ' change only on a tick that sees the minute-mark second, or stands for it (above).
        Select Case ElapsedTime

            ' Under a minute the seconds print alone, so 7 shows "00:07" and 42 shows "00:42".
            Case Is < 60
                If ElapsedTime < 10 Then
                    lbl_TimeDisplay.Text = "00:0" & ElapsedTime
                Else
                    lbl_TimeDisplay.Text = "00:" & ElapsedTime
                End If
            Case Is = 60
                lbl_TimeDisplay.Text = "01:00"
            ' The minute's base is taken off the elapsed seconds, so 65 becomes "01:05" and 95
            ' becomes "01:35".
            Case 61 To 69
                lbl_TimeDisplay.Text = "01:0" & ElapsedTime - 60
            Case 70 To 119
                lbl_TimeDisplay.Text = "01:" & ElapsedTime - 60
            Case Is = 120
                lbl_TimeDisplay.Text = "02:00"
                MinutesPlayed = 2
            Case 121 To 129
                lbl_TimeDisplay.Text = "02:0" & ElapsedTime - 120
            Case 130 To 179
                lbl_TimeDisplay.Text = "02:" & ElapsedTime - 120
            Case Is = 180
                lbl_TimeDisplay.Text = "03:00"
                MinutesPlayed = 3
            Case 181 To 189
                lbl_TimeDisplay.Text = "03:0" & ElapsedTime - 180
            Case 190 To 239
                lbl_TimeDisplay.Text = "03:" & ElapsedTime - 180
            Case Is = 240
                lbl_TimeDisplay.Text = "04:00"
                MinutesPlayed = 4
            Case 241 To 249
                lbl_TimeDisplay.Text = "04:0" & ElapsedTime - 240
            Case 250 To 299
                lbl_TimeDisplay.Text = "04:" & ElapsedTime - 240
            Case Is = 300
                lbl_TimeDisplay.Text = "05:00"
                MinutesPlayed = 5
            Case 301 To 309
                lbl_TimeDisplay.Text = "05:0" & ElapsedTime - 300
            Case 310 To 359
                lbl_TimeDisplay.Text = "05:" & ElapsedTime - 300
            Case Is = 360
                lbl_TimeDisplay.Text = "06:00"
                MinutesPlayed = 6
            Case 361 To 369
                lbl_TimeDisplay.Text = "06:0" & ElapsedTime - 360
            Case 370 To 419
                lbl_TimeDisplay.Text = "06:" & ElapsedTime - 360
            Case Is = 420
                lbl_TimeDisplay.Text = "07:00"
                MinutesPlayed = 7
            Case 421 To 429
                lbl_TimeDisplay.Text = "07:0" & ElapsedTime - 420
            Case 430 To 479
                lbl_TimeDisplay.Text = "07:" & ElapsedTime - 420
            Case Is = 480
                lbl_TimeDisplay.Text = "08:00"
                MinutesPlayed = 8
            Case 481 To 489
                lbl_TimeDisplay.Text = "08:0" & ElapsedTime - 480
            Case 490 To 539
                lbl_TimeDisplay.Text = "08:" & ElapsedTime - 480
            Case Is = 540
                lbl_TimeDisplay.Text = "09:00"
                MinutesPlayed = 9
            Case 541 To 549
                lbl_TimeDisplay.Text = "09:0" & ElapsedTime - 540
            Case 550 To 599
                lbl_TimeDisplay.Text = "09:" & ElapsedTime - 540
            Case Is = 600
                lbl_TimeDisplay.Text = "10:00"
                MinutesPlayed = 10
                ' Only Level 3 ends at 10 minutes. Other levels fall through and the clock keeps
                ' running.
                If Level = 3 Then
                    ' Disabling the timer before the modal box freezes the clock at "10:00" and
                    ' MinutesPlayed at 10. It also keeps ticks from running while the box is open.
                    ' Nothing here turns the timer back on.
                    Timer_Display.Enabled = False
                    MsgBox("Elapsed game time is now 10 minutes.  " & NL & " " & NL & "Please finish solving your puzzle.  ", MsgBoxStyle.OkOnly, "10 Minute Timer")
                    ' Refresh_Screen runs only after the player closes the box, because MsgBox
                    ' blocks until then.
                    Refresh_Screen()
                    Exit Sub
                End If
            Case 601 To 609
                lbl_TimeDisplay.Text = "10:0" & ElapsedTime - 600
            Case 610 To 659
                lbl_TimeDisplay.Text = "10:" & ElapsedTime - 600
            Case Is = 660
                lbl_TimeDisplay.Text = "11:00"
                MinutesPlayed = 11
            Case 661 To 669
                lbl_TimeDisplay.Text = "11:0" & ElapsedTime - 660
            Case 670 To 719
                lbl_TimeDisplay.Text = "11:" & ElapsedTime - 660
            Case Is = 720
                lbl_TimeDisplay.Text = "12:00"
                MinutesPlayed = 12
            Case 721 To 729
                lbl_TimeDisplay.Text = "12:0" & ElapsedTime - 720
            Case 730 To 779
                lbl_TimeDisplay.Text = "12:" & ElapsedTime - 720
            Case Is = 780
                lbl_TimeDisplay.Text = "13:00"
                MinutesPlayed = 13
            Case 781 To 789
                lbl_TimeDisplay.Text = "13:0" & ElapsedTime - 780
            Case 790 To 839
                lbl_TimeDisplay.Text = "13:" & ElapsedTime - 780
            Case Is = 840
                lbl_TimeDisplay.Text = "14:00"
                MinutesPlayed = 14
            Case 841 To 849
                lbl_TimeDisplay.Text = "14:0" & ElapsedTime - 840
            Case 850 To 899
                lbl_TimeDisplay.Text = "14:" & ElapsedTime - 840
            Case Is = 900
                lbl_TimeDisplay.Text = "15:00"
                MinutesPlayed = 15
            Case 901 To 909
                lbl_TimeDisplay.Text = "15:0" & ElapsedTime - 900
            Case 910 To 959
                lbl_TimeDisplay.Text = "15:" & ElapsedTime - 900
            Case Is = 960
                lbl_TimeDisplay.Text = "16:00"
                MinutesPlayed = 16
            Case 961 To 969
                lbl_TimeDisplay.Text = "16:0" & ElapsedTime - 960
            Case 970 To 1019
                lbl_TimeDisplay.Text = "16:" & ElapsedTime - 960
            Case Is = 1020
                lbl_TimeDisplay.Text = "17:00"
                MinutesPlayed = 17
            Case 1021 To 1029
                lbl_TimeDisplay.Text = "17:0" & ElapsedTime - 1020
            Case 1030 To 1079
                lbl_TimeDisplay.Text = "17:" & ElapsedTime - 1020
            Case Is = 1080
                lbl_TimeDisplay.Text = "18:00"
                MinutesPlayed = 18
            Case 1081 To 1089
                lbl_TimeDisplay.Text = "18:0" & ElapsedTime - 1080
            Case 1090 To 1139
                lbl_TimeDisplay.Text = "18:" & ElapsedTime - 1080
            Case Is = 1140
                lbl_TimeDisplay.Text = "19:00"
                MinutesPlayed = 19
            Case 1141 To 1149
                lbl_TimeDisplay.Text = "19:0" & ElapsedTime - 1140
            Case 1150 To 1199
                lbl_TimeDisplay.Text = "19:" & ElapsedTime - 1140
            Case Is = 1200
                lbl_TimeDisplay.Text = "20:00"
                MinutesPlayed = 20
                ' Only Level 2 ends at 20 minutes. Level 3 never gets here, since its timer
                ' stopped at 10 minutes.
                If Level = 2 Then
                    ' As at 10 minutes, the clock stops before the modal box, so the display stays
                    ' at "20:00".
                    Timer_Display.Enabled = False
                    MsgBox("Elapsed game time is now 20 minutes.  " & NL & " " & NL & "Please finish solving your puzzle.  ", MsgBoxStyle.OkOnly, "20 Minute Timer")
                    Refresh_Screen()
                    Exit Sub
                End If
            Case 1201 To 1209
                lbl_TimeDisplay.Text = "20:0" & ElapsedTime - 1200
            Case 1210 To 1259
                lbl_TimeDisplay.Text = "20:" & ElapsedTime - 1200
            Case Is = 1260
                lbl_TimeDisplay.Text = "21:00"
                MinutesPlayed = 21
            Case 1261 To 1269
                lbl_TimeDisplay.Text = "21:0" & ElapsedTime - 1260
            Case 1270 To 1319
                lbl_TimeDisplay.Text = "21:" & ElapsedTime - 1260
            Case Is = 1320
                lbl_TimeDisplay.Text = "22:00"
                MinutesPlayed = 22
            Case 1321 To 1329
                lbl_TimeDisplay.Text = "22:0" & ElapsedTime - 1320
            Case 1330 To 1379
                lbl_TimeDisplay.Text = "22:" & ElapsedTime - 1320
            Case Is = 1380
                lbl_TimeDisplay.Text = "23:00"
                MinutesPlayed = 23
            Case 1381 To 1389
                lbl_TimeDisplay.Text = "23:0" & ElapsedTime - 1380
            Case 1390 To 1439
                lbl_TimeDisplay.Text = "23:" & ElapsedTime - 1380
            Case Is = 1440
                lbl_TimeDisplay.Text = "24:00"
                MinutesPlayed = 24
            Case 1441 To 1449
                lbl_TimeDisplay.Text = "24:0" & ElapsedTime - 1440
            Case 1450 To 1499
                lbl_TimeDisplay.Text = "24:" & ElapsedTime - 1440
            Case Is = 1500
                lbl_TimeDisplay.Text = "25:00"
                MinutesPlayed = 25
            Case 1501 To 1509
                lbl_TimeDisplay.Text = "25:0" & ElapsedTime - 1500
            Case 1510 To 1559
                lbl_TimeDisplay.Text = "25:" & ElapsedTime - 1500
            Case Is = 1560
                lbl_TimeDisplay.Text = "26:00"
                MinutesPlayed = 26
            Case 1561 To 1569
                lbl_TimeDisplay.Text = "26:0" & ElapsedTime - 1560
            Case 1570 To 1619
                lbl_TimeDisplay.Text = "26:" & ElapsedTime - 1560
            Case Is = 1620
                lbl_TimeDisplay.Text = "27:00"
                MinutesPlayed = 27
            Case 1621 To 1629
                lbl_TimeDisplay.Text = "27:0" & ElapsedTime - 1620
            Case 1630 To 1679
                lbl_TimeDisplay.Text = "27:" & ElapsedTime - 1620
            Case Is = 1680
                lbl_TimeDisplay.Text = "28:00"
                MinutesPlayed = 28
            Case 1681 To 1689
                lbl_TimeDisplay.Text = "28:0" & ElapsedTime - 1680
            Case 1690 To 1739
                lbl_TimeDisplay.Text = "28:" & ElapsedTime - 1680
            Case Is = 1740
                lbl_TimeDisplay.Text = "29:00"
                MinutesPlayed = 29
            Case 1741 To 1749
                lbl_TimeDisplay.Text = "29:0" & ElapsedTime - 1740
            Case 1750 To 1799
                lbl_TimeDisplay.Text = "29:" & ElapsedTime - 1740
            ' The 30-minute stop has no Level test, so it ends any game whose timer is still
            ' running. No case covers values above 1800, so a later tick would leave the label
            ' unchanged.
            Case Is = 1800
                lbl_TimeDisplay.Text = "30:00"
                MinutesPlayed = 30
                ' The clock stops before the box here too, which leaves "30:00" on the display.
                Timer_Display.Enabled = False
                MsgBox("Elapsed game time is now 30 minutes.  " & NL & " " & NL & "Please finish solving your puzzle.  ", MsgBoxStyle.OkOnly, "30 Minute Timer")
                Refresh_Screen()

        End Select

    End Sub


    ''' <summary>
    ''' A one-shot handler. The timer is disabled before MsgBox, so the modal box cannot be raised
    ''' again by further ticks while it is open, and the message appears only once.
    ''' </summary>
    Private Sub Timer_Reinstalled_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Reinstalled.Tick
        Timer_Reinstalled.Enabled = False
        MsgBox("Sorry... Super Slide 'Em can not be played at this time!  " & NL & "  " & NL & "It has been determined that this software has  " & NL & "been reinstalled on this computer system. The  " & NL & "free trial period only provides 25 free games.  " & NL & "  " & NL & "Please register as soon as possible. Thank you  ", MsgBoxStyle.Exclamation, "Security Alert")
    End Sub

    ''' <summary>
    ''' Works like the reinstall handler. It shows its message once and only turns its own timer
    ''' off, with no other state changed here.
    ''' </summary>
    Private Sub Timer_SecurityAlert_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_SecurityAlert.Tick
        Timer_SecurityAlert.Enabled = False
        MsgBox("Sorry... Super Slide 'Em can not be played at this time!  " & NL & "  " & NL & "It has been determined that this software has  " & NL & "been previously installed on another computer.  " & NL & "  " & NL & "Please register as soon as possible. Thank you  ", MsgBoxStyle.Exclamation, "Security Alert")
    End Sub

    ''' <summary>
    ''' A one-shot handler. It disables its timer on the first tick and plays a sound only when
    ''' Sound is set. With Sound off, it just stops the timer.
    ''' </summary>
    Private Sub Timer_ChangeLogo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_ChangeLogo.Tick
        Timer_ChangeLogo.Enabled = False
        If Sound Then

            ' The file name goes to PlayWAVfile through the shared WAV_FileName field, not a
            ' parameter, so it is set just before the call.
            WAV_FileName = "notice.wav"
            PlayWAVfile()
        End If
    End Sub

    ''' <summary>
    ''' A one-shot handler that works like Timer_ChangeLogo_Tick but with a different sound file.
    ''' </summary>
    Private Sub Timer_ChangeFrames_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_ChangeFrames.Tick
        Timer_ChangeFrames.Enabled = False
        If Sound Then

            ' This overwrites WAV_FileName, so whichever handler ran last decides the file that
            ' PlayWAVfile gets.
            WAV_FileName = "switch.wav"

            PlayWAVfile()

        End If

    End Sub

End Class
