' Handles left clicks on cells 14 to 25 of a 25-cell sliding-tile board, laid out five cells per
' row and numbered 1 to 25 row by row. Each handler first rejects the click when the game is
' surrendered, when an unregistered session has FreeOver set, when the game is won, or when the
' clicked cell is the empty one. It then calls its Do_pic routine and reads the shared SwapTiles
' flag. When that flag is True, the clicked cell's picture moves into the empty orthogonal
' neighbour, the clicked cell shows pic_Black, and BlackSquare becomes the clicked index. Moves,
' lbl_Moves, Check_for_Win and Timer_Won then record the move and any win.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "pic_14 ~ pic_25 Code"
    ''' <summary>
    ''' Cell 14 is inside the board, so its neighbours come from n-5, n-1, n+1 and n+5, which gives
    ''' 9, 13, 15 and 19. All four are tested below.
    ''' </summary>
    Private Sub pic_14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_14.MouseDown
        ' Only the left button acts. Any other button falls past this If and leaves every piece of
        ' state untouched.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Each guard leaves before Do_pic_14 runs, so a refused click changes neither the
            ' board nor the move counter.
            If Surrender = True Then Exit Sub
            ' FreeOver is consulted only when RegisteredVersion is False. A registered copy skips
            ' this check entirely.
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            ' The empty cell never appears in its own neighbour list. This guard stops a click on
            ' it before Do_pic_14 and before the counter.
            If BlackSquare = 14 Then Exit Sub
            If Winner = True Then Exit Sub
            ' SwapTiles is read only after this call returns, so any change the call makes to it
            ' applies to this same click.
            Do_pic_14()
            If SwapTiles = True Then
                ' BlackSquare holds a single index, so at most one branch of this else-if chain
                ' can match.
                If BlackSquare = 9 Then
                    ' The clicked picture must be copied into the empty cell before the clicked
                    ' cell is overwritten with pic_Black. In the other order, the tile's picture
                    ' would be lost. For example, with the empty cell at 9, clicking 14 puts 14's
                    ' picture in pic_09, turns pic_14 black and sets BlackSquare to 14.
                    pic_09.Image = pic_14.Image
                    pic_14.Image = pic_Black.Image
                    ' BlackSquare changes together with the images because every handler's guards
                    ' and neighbour tests read it to find the empty cell.
                    BlackSquare = 14
                Else
                    If BlackSquare = 13 Then
                        pic_13.Image = pic_14.Image
                        pic_14.Image = pic_Black.Image
                        BlackSquare = 14
                    Else
                        If BlackSquare = 15 Then
                            pic_15.Image = pic_14.Image
                            pic_14.Image = pic_Black.Image
                            BlackSquare = 14
                        Else
                            If BlackSquare = 19 Then
                                pic_19.Image = pic_14.Image
                                pic_14.Image = pic_Black.Image
                                BlackSquare = 14
                            End If
                        End If
                    End If
                End If
                ' The count and the win check run whenever SwapTiles is True, whichever branch of
                ' the chain above matched.
                Moves = Moves + 1
                ' The "#,###" pattern groups thousands, so 1234 is shown as "1,234".
                lbl_Moves.Text = Format(Moves, "#,###")
                ' Check_for_Win runs only after the images and BlackSquare are final, so it sees
                ' the board as it is after the move.
                Check_for_Win()
                ' Winner is read straight after the check. Once it is True, Timer_Won starts and
                ' the Winner guard at the top of every handler refuses later clicks.
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 15 ends a row, so n+1 = 16 starts the next row and is not adjacent. That leaves 10, 14
    ''' and 20.
    ''' </summary>
    Private Sub pic_15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_15.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            ' This has the same guard order as cell 14. Clicking 15 while it is the empty cell
            ' does nothing.
            If BlackSquare = 15 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_15()
            If SwapTiles = True Then
                If BlackSquare = 10 Then
                    ' With the empty cell at 10, clicking 15 slides the tile up: pic_10 takes 15's
                    ' picture and pic_15 turns black.
                    pic_10.Image = pic_15.Image
                    pic_15.Image = pic_Black.Image
                    BlackSquare = 15
                Else
                    If BlackSquare = 14 Then
                        pic_14.Image = pic_15.Image
                        pic_15.Image = pic_Black.Image
                        BlackSquare = 15
                    Else
                        If BlackSquare = 20 Then
                            pic_20.Image = pic_15.Image
                            pic_15.Image = pic_Black.Image
                            BlackSquare = 15
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 16 starts a row, so n-1 = 15 belongs to the row above. Only 11, 17 and 21 are tested.
    ''' </summary>
    Private Sub pic_16_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_16.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 16 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_16()
            If SwapTiles = True Then
                If BlackSquare = 11 Then
                    pic_11.Image = pic_16.Image
                    pic_16.Image = pic_Black.Image
                    BlackSquare = 16
                Else
                    If BlackSquare = 17 Then
                        ' With the empty cell at 17, clicking 16 moves the tile right and leaves
                        ' 16 as the new empty cell.
                        pic_17.Image = pic_16.Image
                        pic_16.Image = pic_Black.Image
                        BlackSquare = 16
                    Else
                        If BlackSquare = 21 Then
                            pic_21.Image = pic_16.Image
                            pic_16.Image = pic_Black.Image
                            BlackSquare = 16
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 17 is inside the board, so all four neighbours are tested: 12, 16, 18 and 22.
    ''' </summary>
    Private Sub pic_17_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_17.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 17 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_17()
            If SwapTiles = True Then
                If BlackSquare = 12 Then
                    pic_12.Image = pic_17.Image
                    pic_17.Image = pic_Black.Image
                    BlackSquare = 17
                Else
                    If BlackSquare = 16 Then
                        ' With the empty cell at 16, clicking 17 moves the tile left and sets
                        ' BlackSquare to 17. A following click on 16 slides it back.
                        pic_16.Image = pic_17.Image
                        pic_17.Image = pic_Black.Image
                        BlackSquare = 17
                    Else
                        If BlackSquare = 18 Then
                            pic_18.Image = pic_17.Image
                            pic_17.Image = pic_Black.Image
                            BlackSquare = 17
                        Else
                            If BlackSquare = 22 Then
                                ' For the empty cell at 22, directly below, pic_22 receives the
                                ' picture before pic_17 is blanked.
                                pic_22.Image = pic_17.Image
                                pic_17.Image = pic_Black.Image
                                BlackSquare = 17
                            End If
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 18 is inside the board, so its neighbours are 13, 17, 19 and 23.
    ''' </summary>
    Private Sub pic_18_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_18.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 18 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_18()
            If SwapTiles = True Then
                If BlackSquare = 13 Then
                    pic_13.Image = pic_18.Image
                    pic_18.Image = pic_Black.Image
                    BlackSquare = 18
                Else
                    If BlackSquare = 17 Then
                        pic_17.Image = pic_18.Image
                        pic_18.Image = pic_Black.Image
                        BlackSquare = 18
                    Else
                        If BlackSquare = 19 Then
                            pic_19.Image = pic_18.Image
                            pic_18.Image = pic_Black.Image
                            BlackSquare = 18
                        Else
                            If BlackSquare = 23 Then
                                ' A move down into 23 happens only when 23 is the empty cell. The
                                ' same copy-then-blank order applies.
                                pic_23.Image = pic_18.Image
                                pic_18.Image = pic_Black.Image
                                BlackSquare = 18
                            End If
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 19 is inside the board, so its neighbours are 14, 18, 20 and 24. It is the last
    ''' interior cell in this range.
    ''' </summary>
    Private Sub pic_19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_19.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 19 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_19()
            If SwapTiles = True Then
                If BlackSquare = 14 Then
                    pic_14.Image = pic_19.Image
                    pic_19.Image = pic_Black.Image
                    ' After any matching branch, BlackSquare is 19, which makes a second click on
                    ' 19 stop at the guard above.
                    BlackSquare = 19
                Else
                    If BlackSquare = 18 Then
                        pic_18.Image = pic_19.Image
                        pic_19.Image = pic_Black.Image
                        BlackSquare = 19
                    Else
                        If BlackSquare = 20 Then
                            pic_20.Image = pic_19.Image
                            pic_19.Image = pic_Black.Image
                            BlackSquare = 19
                        Else
                            If BlackSquare = 24 Then
                                pic_24.Image = pic_19.Image
                                pic_19.Image = pic_Black.Image
                                BlackSquare = 19
                            End If
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 20 ends a row, so 21 is excluded and only 15, 19 and 25 are tested.
    ''' </summary>
    Private Sub pic_20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_20.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 20 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_20()
            If SwapTiles = True Then
                If BlackSquare = 15 Then
                    pic_15.Image = pic_20.Image
                    pic_20.Image = pic_Black.Image
                    BlackSquare = 20
                Else
                    If BlackSquare = 19 Then
                        pic_19.Image = pic_20.Image
                        pic_20.Image = pic_Black.Image
                        BlackSquare = 20
                    Else
                        If BlackSquare = 25 Then
                            ' With the empty cell at 25, directly below, clicking 20 moves its
                            ' tile down into the corner.
                            pic_25.Image = pic_20.Image
                            pic_20.Image = pic_Black.Image
                            BlackSquare = 20
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 21 is the bottom-left corner. No row lies below it and 20 ends the row above, so only
    ''' 16 and 22 qualify.
    ''' </summary>
    Private Sub pic_21_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_21.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 21 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_21()
            If SwapTiles = True Then
                If BlackSquare = 16 Then
                    pic_16.Image = pic_21.Image
                    pic_21.Image = pic_Black.Image
                    BlackSquare = 21
                Else
                    ' With the empty cell at 22, clicking 21 moves the tile right, and 21 becomes
                    ' empty.
                    If BlackSquare = 22 Then
                        pic_22.Image = pic_21.Image
                        pic_21.Image = pic_Black.Image
                        BlackSquare = 21
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 22 is on the bottom row and has no n+5 neighbour, so only 17, 21 and 23 are tested.
    ''' </summary>
    Private Sub pic_22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_22.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 22 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_22()
            If SwapTiles = True Then
                If BlackSquare = 17 Then
                    pic_17.Image = pic_22.Image
                    pic_22.Image = pic_Black.Image
                    BlackSquare = 22
                Else
                    If BlackSquare = 21 Then
                        ' This branch moves the tile left into 21 when that corner is the empty
                        ' cell.
                        pic_21.Image = pic_22.Image
                        pic_22.Image = pic_Black.Image
                        BlackSquare = 22
                    Else
                        If BlackSquare = 23 Then
                            pic_23.Image = pic_22.Image
                            pic_22.Image = pic_Black.Image
                            BlackSquare = 22
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 23 is on the bottom row, so its neighbours are 18, 22 and 24.
    ''' </summary>
    Private Sub pic_23_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_23.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 23 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_23()
            If SwapTiles = True Then
                If BlackSquare = 18 Then
                    pic_18.Image = pic_23.Image
                    pic_23.Image = pic_Black.Image
                    BlackSquare = 23
                Else
                    If BlackSquare = 22 Then
                        ' Only one of the three tests can succeed. If none does, the images stay
                        ' as they are, and the counter below still runs as long as SwapTiles was
                        ' True.
                        pic_22.Image = pic_23.Image
                        pic_23.Image = pic_Black.Image
                        BlackSquare = 23
                    Else
                        If BlackSquare = 24 Then
                            pic_24.Image = pic_23.Image
                            pic_23.Image = pic_Black.Image
                            BlackSquare = 23
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 24 is on the bottom row, so its neighbours are 19, 23 and 25.
    ''' </summary>
    Private Sub pic_24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_24.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 24 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_24()
            If SwapTiles = True Then
                If BlackSquare = 19 Then
                    pic_19.Image = pic_24.Image
                    pic_24.Image = pic_Black.Image
                    BlackSquare = 24
                Else
                    If BlackSquare = 23 Then
                        pic_23.Image = pic_24.Image
                        pic_24.Image = pic_Black.Image
                        BlackSquare = 24
                    Else
                        If BlackSquare = 25 Then
                            ' With the empty cell at 25, clicking 24 moves the tile right into the
                            ' corner.
                            pic_25.Image = pic_24.Image
                            pic_24.Image = pic_Black.Image
                            BlackSquare = 24
                        End If
                    End If
                End If
                Moves = Moves + 1
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 25 is the bottom-right corner and is the last cell on the board, so only 20 (above) and
    ''' 24 (left) can hold the empty cell.
    ''' </summary>
    Private Sub pic_25_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_25.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Surrender = True Then Exit Sub
            If RegisteredVersion = False Then
                If FreeOver = True Then Exit Sub
            End If
            If BlackSquare = 25 Then Exit Sub
            If Winner = True Then Exit Sub
            Do_pic_25()
            If SwapTiles = True Then
                ' Cell 20 is tested first, but the order does not change the result, because
                ' BlackSquare can equal only one of the two values.
                If BlackSquare = 20 Then
                    pic_20.Image = pic_25.Image
                    pic_25.Image = pic_Black.Image
                    BlackSquare = 25
                Else
                    If BlackSquare = 24 Then
                        pic_24.Image = pic_25.Image
                        pic_25.Image = pic_Black.Image
                        BlackSquare = 25
                    End If
                End If
                Moves = Moves + 1
                ' As in every handler, the label is refreshed right after the increment, so the
                ' displayed count matches Moves before the win check runs.
                lbl_Moves.Text = Format(Moves, "#,###")
                Check_for_Win()
                ' A winning move here starts Timer_Won in the same way as the handlers above.
                ' After that, Winner blocks further clicks on any cell in this range.
                If Winner = True Then Timer_Won.Enabled = True
            End If
        End If
    End Sub
#End Region

#Region "Form1 Designer"
#End Region

End Class
