''' <summary>
''' Moves a piece on a 5-by-5 board stored row by row in the shared variables T01 through T25, where
''' position N sits in row (N-1)\5+1 and column (N-1) Mod 5+1. Each Do_pic_NN routine handles
''' position NN. It compares the shared BlackSquare value with the positions directly above, below,
''' left and right of NN, and when one matches it exchanges the two T values through the shared
''' SqTemp1 and SqTemp2. SwapTiles is cleared first and set to True only after an exchange, so
''' callers read it afterwards to learn whether a move happened. None of these routines change
''' BlackSquare, so keeping it in step with the board after a swap is left to the caller.
''' </summary>
Module mod_Move_Tile_Routines

    ''' <summary>
    ''' Position 1 is the top-left corner, so only the square to its right (2) and the one below it
    ''' (6) can be exchanged with it; any other BlackSquare value, including 1 itself, leaves every
    ''' T value alone and SwapTiles False.
    ''' </summary>
    Public Sub Do_pic_01()

        ' Reset on entry so that a True left over from an earlier call is never reported for this
        ' one.
        SwapTiles = False

        If BlackSquare = 2 Then
            ' Both values are copied out before either T variable is written, so the second
            ' assignment does not read an already overwritten value; afterwards SqTemp1 holds the
            ' old T01 and SqTemp2 the old T02.
            SqTemp1 = T01
            SqTemp2 = T02
            T01 = SqTemp2
            T02 = SqTemp1
            ' Set only after both writes, so a True result always means the two positions really
            ' changed places.
            SwapTiles = True
        ElseIf BlackSquare = 6 Then
            SqTemp1 = T01
            SqTemp2 = T06
            T01 = SqTemp2
            T06 = SqTemp1
            SwapTiles = True
        End If

    End Sub
    ''' <summary>
    ''' Position 2 is in the top row, so there is no square above it; the checks cover left (1),
    ''' right (3) and below (7), and the ElseIf chain allows at most one exchange per call.
    ''' </summary>
    Public Sub Do_pic_02()

        SwapTiles = False

        If BlackSquare = 1 Then
            SqTemp1 = T02
            SqTemp2 = T01
            T02 = SqTemp2
            T01 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 3 Then
            SqTemp1 = T02
            SqTemp2 = T03
            T02 = SqTemp2
            T03 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 7 Then
            SqTemp1 = T02
            SqTemp2 = T07
            T02 = SqTemp2
            T07 = SqTemp1
            SwapTiles = True
        End If

    End Sub
    ''' <summary>
    ''' Top-row square whose neighbours are 2, 4 and 8. For example, with BlackSquare = 8, T03 takes
    ''' the old T08, T08 takes the old T03, and SwapTiles becomes True.
    ''' </summary>
    Public Sub Do_pic_03()

        SwapTiles = False

        If BlackSquare = 2 Then
            SqTemp1 = T03
            SqTemp2 = T02
            T03 = SqTemp2
            T02 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 4 Then
            SqTemp1 = T03
            SqTemp2 = T04
            T03 = SqTemp2
            T04 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 8 Then
            SqTemp1 = T03
            SqTemp2 = T08
            T03 = SqTemp2
            T08 = SqTemp1
            SwapTiles = True
        End If

    End Sub
    ''' <summary>
    ''' Top-row square whose neighbours are 3, 5 and 9; no N-5 check exists because the row above
    ''' would be off the board.
    ''' </summary>
    Public Sub Do_pic_04()

        SwapTiles = False

        If BlackSquare = 3 Then
            SqTemp1 = T04
            SqTemp2 = T03
            T04 = SqTemp2
            T03 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 5 Then
            SqTemp1 = T04
            SqTemp2 = T05
            T04 = SqTemp2
            T05 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 9 Then
            SqTemp1 = T04
            SqTemp2 = T09
            T04 = SqTemp2
            T09 = SqTemp1
            SwapTiles = True
        End If

    End Sub
    ''' <summary>
    ''' Position 5 is the top-right corner, so only 4 and 10 are checked. Position 6 is one number
    ''' higher but starts the next row, so it is not beside 5 and is deliberately absent.
    ''' </summary>
    Public Sub Do_pic_05()

        SwapTiles = False

        If BlackSquare = 4 Then
            SqTemp1 = T05
            SqTemp2 = T04
            T05 = SqTemp2
            T04 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 10 Then
            SqTemp1 = T05
            SqTemp2 = T10
            T05 = SqTemp2
            T10 = SqTemp1
            SwapTiles = True
        End If

    End Sub

    ''' <summary>
    ''' Left edge of the second row: 1 above, 7 to the right and 11 below. Position 5 is one number
    ''' lower but ends the row above, so it is not a neighbour.
    ''' </summary>
    Public Sub Do_pic_06()
        SwapTiles = False

        If BlackSquare = 1 Then
            SqTemp1 = T06
            SqTemp2 = T01
            T06 = SqTemp2
            T01 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 7 Then
            SqTemp1 = T06
            SqTemp2 = T07
            T06 = SqTemp2
            T07 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 11 Then
            SqTemp1 = T06
            SqTemp2 = T11
            T06 = SqTemp2
            T11 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' First square with all four neighbours: N-5 = 2, N-1 = 6, N+1 = 8 and N+5 = 12. The interior
    ''' routines follow the same N-5, N-1, N+1, N+5 pattern.
    ''' </summary>
    Public Sub Do_pic_07()
        SwapTiles = False

        If BlackSquare = 2 Then
            SqTemp1 = T07
            SqTemp2 = T02
            T07 = SqTemp2
            T02 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 6 Then
            SqTemp1 = T07
            SqTemp2 = T06
            T07 = SqTemp2
            T06 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 8 Then
            SqTemp1 = T07
            SqTemp2 = T08
            T07 = SqTemp2
            T08 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 12 Then
            SqTemp1 = T07
            SqTemp2 = T12
            T07 = SqTemp2
            T12 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Interior square; neighbours 3, 7, 9 and 13.
    ''' </summary>
    Public Sub Do_pic_08()
        SwapTiles = False

        If BlackSquare = 3 Then
            SqTemp1 = T08
            SqTemp2 = T03
            T08 = SqTemp2
            T03 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 7 Then
            SqTemp1 = T08
            SqTemp2 = T07
            T08 = SqTemp2
            T07 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 9 Then
            SqTemp1 = T08
            SqTemp2 = T09
            T08 = SqTemp2
            T09 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 13 Then
            SqTemp1 = T08
            SqTemp2 = T13
            T08 = SqTemp2
            T13 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Interior square; neighbours 4, 8, 10 and 14.
    ''' </summary>
    Public Sub Do_pic_09()
        SwapTiles = False

        If BlackSquare = 4 Then
            SqTemp1 = T09
            SqTemp2 = T04
            T09 = SqTemp2
            T04 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 8 Then
            SqTemp1 = T09
            SqTemp2 = T08
            T09 = SqTemp2
            T08 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 10 Then
            SqTemp1 = T09
            SqTemp2 = T10
            T09 = SqTemp2
            T10 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 14 Then
            SqTemp1 = T09
            SqTemp2 = T14
            T09 = SqTemp2
            T14 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Right edge of the second row: 5, 9 and 15 are checked. Position 11 is one number higher but
    ''' begins the third row, so it is excluded.
    ''' </summary>
    Public Sub Do_pic_10()
        SwapTiles = False

        If BlackSquare = 5 Then
            SqTemp1 = T10
            SqTemp2 = T05
            T10 = SqTemp2
            T05 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 9 Then
            SqTemp1 = T10
            SqTemp2 = T09
            T10 = SqTemp2
            T09 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 15 Then
            SqTemp1 = T10
            SqTemp2 = T15
            T10 = SqTemp2
            T15 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Left edge of the third row: 6, 12 and 16 are checked. Position 10 is excluded because it
    ''' ends the row above.
    ''' </summary>
    Public Sub Do_pic_11()
        SwapTiles = False

        If BlackSquare = 6 Then
            SqTemp1 = T11
            SqTemp2 = T06
            T11 = SqTemp2
            T06 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 12 Then
            SqTemp1 = T11
            SqTemp2 = T12
            T11 = SqTemp2
            T12 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 16 Then
            SqTemp1 = T11
            SqTemp2 = T16
            T11 = SqTemp2
            T16 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Centre of the board, with neighbours 7, 11, 13 and 17. For example, with BlackSquare = 11,
    ''' T12 and T11 trade values; with BlackSquare = 12 (the square itself) or 18 (diagonal), no
    ''' branch matches and SwapTiles stays False.
    ''' </summary>
    Public Sub Do_pic_12()
        SwapTiles = False

        If BlackSquare = 7 Then
            SqTemp1 = T12
            SqTemp2 = T07
            T12 = SqTemp2
            T07 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 11 Then
            SqTemp1 = T12
            SqTemp2 = T11
            T12 = SqTemp2
            T11 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 13 Then
            SqTemp1 = T12
            SqTemp2 = T13
            T12 = SqTemp2
            T13 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 17 Then
            SqTemp1 = T12
            SqTemp2 = T17
            T12 = SqTemp2
            T17 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Interior square; neighbours 8, 12, 14 and 18.
    ''' </summary>
    Public Sub Do_pic_13()
        SwapTiles = False

        If BlackSquare = 8 Then
            SqTemp1 = T13
            SqTemp2 = T08
            T13 = SqTemp2
            T08 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 12 Then
            SqTemp1 = T13
            SqTemp2 = T12
            T13 = SqTemp2
            T12 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 14 Then
            SqTemp1 = T13
            SqTemp2 = T14
            T13 = SqTemp2
            T14 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 18 Then
            SqTemp1 = T13
            SqTemp2 = T18
            T13 = SqTemp2
            T18 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Interior square; neighbours 9, 13, 15 and 19.
    ''' </summary>
    Public Sub Do_pic_14()
        SwapTiles = False

        If BlackSquare = 9 Then
            SqTemp1 = T14
            SqTemp2 = T09
            T14 = SqTemp2
            T09 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 13 Then
            SqTemp1 = T14
            SqTemp2 = T13
            T14 = SqTemp2
            T13 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 15 Then
            SqTemp1 = T14
            SqTemp2 = T15
            T14 = SqTemp2
            T15 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 19 Then
            SqTemp1 = T14
            SqTemp2 = T19
            T14 = SqTemp2
            T19 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Right edge of the third row: 10, 14 and 20 are checked. Position 16 starts the next row, so
    ''' it is excluded.
    ''' </summary>
    Public Sub Do_pic_15()
        SwapTiles = False

        If BlackSquare = 10 Then
            SqTemp1 = T15
            SqTemp2 = T10
            T15 = SqTemp2
            T10 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 14 Then
            SqTemp1 = T15
            SqTemp2 = T14
            T15 = SqTemp2
            T14 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 20 Then
            SqTemp1 = T15
            SqTemp2 = T20
            T15 = SqTemp2
            T20 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Left edge of the fourth row: 11, 17 and 21 are checked. Position 15 ends the row above, so
    ''' it is excluded.
    ''' </summary>
    Public Sub Do_pic_16()
        SwapTiles = False

        If BlackSquare = 11 Then
            SqTemp1 = T16
            SqTemp2 = T11
            T16 = SqTemp2
            T11 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 17 Then
            SqTemp1 = T16
            SqTemp2 = T17
            T16 = SqTemp2
            T17 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 21 Then
            SqTemp1 = T16
            SqTemp2 = T21
            T16 = SqTemp2
            T21 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Interior square; neighbours 12, 16, 18 and 22.
    ''' </summary>
    Public Sub Do_pic_17()
        SwapTiles = False

        If BlackSquare = 12 Then
            SqTemp1 = T17
            SqTemp2 = T12
            T17 = SqTemp2
            T12 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 16 Then
            SqTemp1 = T17
            SqTemp2 = T16
            T17 = SqTemp2
            T16 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 18 Then
            SqTemp1 = T17
            SqTemp2 = T18
            T17 = SqTemp2
            T18 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 22 Then
            SqTemp1 = T17
            SqTemp2 = T22
            T17 = SqTemp2
            T22 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Interior square; neighbours 13, 17, 19 and 23.
    ''' </summary>
    Public Sub Do_pic_18()
        SwapTiles = False

        If BlackSquare = 13 Then
            SqTemp1 = T18
            SqTemp2 = T13
            T18 = SqTemp2
            T13 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 17 Then
            SqTemp1 = T18
            SqTemp2 = T17
            T18 = SqTemp2
            T17 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 19 Then
            SqTemp1 = T18
            SqTemp2 = T19
            T18 = SqTemp2
            T19 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 23 Then
            SqTemp1 = T18
            SqTemp2 = T23
            T18 = SqTemp2
            T23 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Interior square; neighbours 14, 18, 20 and 24.
    ''' </summary>
    Public Sub Do_pic_19()
        SwapTiles = False

        If BlackSquare = 14 Then
            SqTemp1 = T19
            SqTemp2 = T14
            T19 = SqTemp2
            T14 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 18 Then
            SqTemp1 = T19
            SqTemp2 = T18
            T19 = SqTemp2
            T18 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 20 Then
            SqTemp1 = T19
            SqTemp2 = T20
            T19 = SqTemp2
            T20 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 24 Then
            SqTemp1 = T19
            SqTemp2 = T24
            T19 = SqTemp2
            T24 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Right edge of the fourth row: 15, 19 and 25 are checked. Position 21 begins the bottom row,
    ''' so it is excluded.
    ''' </summary>
    Public Sub Do_pic_20()
        SwapTiles = False

        If BlackSquare = 15 Then
            SqTemp1 = T20
            SqTemp2 = T15
            T20 = SqTemp2
            T15 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 19 Then
            SqTemp1 = T20
            SqTemp2 = T19
            T20 = SqTemp2
            T19 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 25 Then
            SqTemp1 = T20
            SqTemp2 = T25
            T20 = SqTemp2
            T25 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Position 21 is the bottom-left corner, so only 16 above and 22 to the right are checked.
    ''' There is no row below, and 20 ends the row above.
    ''' </summary>
    Public Sub Do_pic_21()
        SwapTiles = False

        If BlackSquare = 16 Then
            SqTemp1 = T21
            SqTemp2 = T16
            T21 = SqTemp2
            T16 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 22 Then
            SqTemp1 = T21
            SqTemp2 = T22
            T21 = SqTemp2
            T22 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Bottom-row square: 17 above, 21 left and 23 right. N+5 would be 27, which lies past the last
    ''' position, so there is no downward check.
    ''' </summary>
    Public Sub Do_pic_22()
        SwapTiles = False

        If BlackSquare = 17 Then
            SqTemp1 = T22
            SqTemp2 = T17
            T22 = SqTemp2
            T17 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 21 Then
            SqTemp1 = T22
            SqTemp2 = T21
            T22 = SqTemp2
            T21 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 23 Then
            SqTemp1 = T22
            SqTemp2 = T23
            T22 = SqTemp2
            T23 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Bottom-row square; neighbours 18, 22 and 24.
    ''' </summary>
    Public Sub Do_pic_23()
        SwapTiles = False

        If BlackSquare = 18 Then
            SqTemp1 = T23
            SqTemp2 = T18
            T23 = SqTemp2
            T18 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 22 Then
            SqTemp1 = T23
            SqTemp2 = T22
            T23 = SqTemp2
            T22 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 24 Then
            SqTemp1 = T23
            SqTemp2 = T24
            T23 = SqTemp2
            T24 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Bottom-row square; neighbours 19, 23 and 25.
    ''' </summary>
    Public Sub Do_pic_24()
        SwapTiles = False

        If BlackSquare = 19 Then
            SqTemp1 = T24
            SqTemp2 = T19
            T24 = SqTemp2
            T19 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 23 Then
            SqTemp1 = T24
            SqTemp2 = T23
            T24 = SqTemp2
            T23 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 25 Then
            SqTemp1 = T24
            SqTemp2 = T25
            T24 = SqTemp2
            T25 = SqTemp1
            SwapTiles = True
        End If
    End Sub

    ''' <summary>
    ''' Position 25 is the bottom-right corner, so only 20 above and 24 to the left can be exchanged
    ''' with it.
    ''' </summary>
    Public Sub Do_pic_25()
        SwapTiles = False

        If BlackSquare = 20 Then
            ' SqTemp1 and SqTemp2 are overwritten on every successful call, so they hold only the
            ' pair from the most recent exchange.
            SqTemp1 = T25
            SqTemp2 = T20
            T25 = SqTemp2
            T20 = SqTemp1
            SwapTiles = True
        ElseIf BlackSquare = 24 Then
            SqTemp1 = T25
            SqTemp2 = T24
            T25 = SqTemp2
            T24 = SqTemp1
            SwapTiles = True
        End If
    End Sub

End Module
