''' <summary>
''' Builds two random orderings of the numbers 1 to 25, one for keys and one for tiles, and unpacks
''' each into 25 numbered variables, K01 to K25 and T01 to T25. Get_Key_and_Tile_Values runs the
''' steps in the order they need. Each shuffle writes a dash-separated text into strAllKeys or
''' strAllTiles, and the matching Get routine parses that text back. All routines share the
''' module-level i, j, strChar and strTemp, which is why each one resets them before use.
''' Get_Key_Values keeps the shuffled key order only when GamePattern is 1, while tiles are always
''' shuffled.
''' </summary>
Module Mod_Shuffle_Routines

    ''' <summary>
    ''' Both shuffles must finish before either Get routine runs, because the Get routines parse the
    ''' strings the shuffles produce.
    ''' </summary>
    Public Sub Get_Key_and_Tile_Values()

        Shuffle_Keys()
        Shuffle_Tiles()
        Get_Key_Values()
        Get_Tile_Values()

    End Sub

    ''' <summary>
    ''' Fills strAllKeys with a random permutation of 1 to 25 in the form "a1-a2-...-a25-", with a
    ''' dash after every number.
    ''' </summary>
    Public Sub Shuffle_Keys()

        ' Only indices 1 to 25 receive the permutation; elements 0, 26 and 27 stay 0 and are
        ' trimmed off the text later.
        Dim intKeyList(27) As Integer
        Dim intUsed(27) As Integer
        Randomize()
        i = 0
        j = 0
        strAllKeys = ""
        strChar = ""
        strTemp = ""

        ' Rnd(1) returns a value in [0, 1), so this yields an integer from 1 to 25.
        i = CInt(Int(Rnd(1) * 25 + 1))
        For j = 1 To 25
TryagainK:
            ' Draws are repeated until one not yet marked in intUsed turns up. The last few
            ' iterations may need many draws, because few values remain free.
            If intUsed(i) = 1 Then
                i = CInt(Int(Rnd(1) * 25 + 1))
                GoTo TryagainK
            End If
            intUsed(i) = 1
            intKeyList(j) = i
        Next j

        ' Produces "-0-a1-...-a25-0-0". The values are always 1 to 25 in some order, so the text
        ' is always 72 characters: 2 for "-0", 18 for the nine one-digit values, 48 for the
        ' sixteen two-digit values and 4 for "-0-0".
        For i = 0 To 27
            strChar = CStr(intKeyList(i))
            strTemp = strTemp & "-" & strChar
        Next i

        ' Left 69 drops the final "0-0" but keeps the dash after a25. Right 66 then drops the
        ' leading "-0-", leaving 66 characters that start with a1 and end with a dash. Both counts
        ' depend on the 72-character total, so changing the array size or the value range means
        ' recomputing them.
        strTemp = Microsoft.VisualBasic.Left$(strTemp, 69)
        strAllKeys = Microsoft.VisualBasic.Right$(strTemp, 66)

    End Sub

    ''' <summary>
    ''' Uses the same procedure and trimming as Shuffle_Keys, writing the same 66-character layout
    ''' into strAllTiles.
    ''' </summary>
    Public Sub Shuffle_Tiles()

        Dim intTileList(27) As Integer
        Dim intUsed(27) As Integer
        Randomize()
        i = 0
        j = 0
        strAllTiles = ""
        strChar = ""
        strTemp = ""

        i = CInt(Int(Rnd(1) * 25 + 1))
        For j = 1 To 25
TryagainT:
            If intUsed(i) = 1 Then
                i = CInt(Int(Rnd(1) * 25 + 1))
                GoTo TryagainT
            End If
            intUsed(i) = 1
            intTileList(j) = i
        Next j

        For i = 0 To 27
            strChar = CStr(intTileList(i))
            strTemp = strTemp & "-" & strChar
        Next i

        strTemp = Microsoft.VisualBasic.Left$(strTemp, 69)
        strAllTiles = Microsoft.VisualBasic.Right$(strTemp, 66)

    End Sub

    ''' <summary>
    ''' When GamePattern is 1, parses strAllKeys into K01 to K25. For any other value it sets each
    ''' Kn to n, discarding the shuffle.
    ''' </summary>
    Public Sub Get_Key_Values()

        'Always shuffle regardless of the game pattern; however,
        'if the game pattern is "correct, then override the
        'shuffled values with the CORRECT values

        If GamePattern = 1 Then

            j = 0
            Dim k As Short
            k = 1
            strTemp = ""
            j = Len(strAllKeys)

            ' Digits collect in strTemp until a dash is reached, which stores the number in the
            ' next K variable. For "3-17-...", the first dash sets K01 to 3 and the second sets
            ' K02 to 17. The trailing dash is what stores the 25th value.
            For i = 1 To j
                If Mid$(strAllKeys, i, 1) <> "-" Then
                    strTemp = strTemp & Mid$(strAllKeys, i, 1)
                Else
                    ' A counter above 25 matches no case and is ignored.
                    Select Case k
                        Case 1
                            K01 = CInt(Int(strTemp))
                        Case 2
                            K02 = CInt(Int(strTemp))
                        Case 3
                            K03 = CInt(Int(strTemp))
                        Case 4
                            K04 = CInt(Int(strTemp))
                        Case 5
                            K05 = CInt(Int(strTemp))
                        Case 6
                            K06 = CInt(Int(strTemp))
                        Case 7
                            K07 = CInt(Int(strTemp))
                        Case 8
                            K08 = CInt(Int(strTemp))
                        Case 9
                            K09 = CInt(Int(strTemp))
                        Case 10
                            K10 = CInt(Int(strTemp))
                        Case 11
                            K11 = CInt(Int(strTemp))
                        Case 12
                            K12 = CInt(Int(strTemp))
                        Case 13
                            K13 = CInt(Int(strTemp))
                        Case 14
                            K14 = CInt(Int(strTemp))
                        Case 15
                            K15 = CInt(Int(strTemp))
                        Case 16
                            K16 = CInt(Int(strTemp))
                        Case 17
                            K17 = CInt(Int(strTemp))
                        Case 18
                            K18 = CInt(Int(strTemp))
                        Case 19
                            K19 = CInt(Int(strTemp))
                        Case 20
                            K20 = CInt(Int(strTemp))
                        Case 21
                            K21 = CInt(Int(strTemp))
                        Case 22
                            K22 = CInt(Int(strTemp))
                        Case 23
                            K23 = CInt(Int(strTemp))
                        Case 24
                            K24 = CInt(Int(strTemp))
                        Case 25
                            K25 = CInt(Int(strTemp))
                    End Select
                    k = k + 1S
                    strTemp = ""
                End If
            Next i

        Else
            'ZERO SHUFFLING

            K01 = 1
            K02 = 2
            K03 = 3
            K04 = 4
            K05 = 5
            K06 = 6
            K07 = 7
            K08 = 8
            K09 = 9
            K10 = 10
            K11 = 11
            K12 = 12
            K13 = 13
            K14 = 14
            K15 = 15
            K16 = 16
            K17 = 17
            K18 = 18
            K19 = 19
            K20 = 20
            K21 = 21
            K22 = 22
            K23 = 23
            K24 = 24
            K25 = 25

        End If

    End Sub

    ''' <summary>
    ''' Parses strAllTiles into T01 to T25 in the same way as the key parse. There is no GamePattern
    ''' check here, so the tile order is always the shuffled one.
    ''' </summary>
    Public Sub Get_Tile_Values()

        j = 0
        Dim k As Short
        k = 1
        strTemp = ""
        j = Len(strAllTiles)

        For i = 1 To j
            If Mid$(strAllTiles, i, 1) <> "-" Then
                strTemp = strTemp & Mid$(strAllTiles, i, 1)
            Else
                Select Case k
                    Case 1
                        T01 = CInt(Int(strTemp))
                    Case 2
                        T02 = CInt(Int(strTemp))
                    Case 3
                        T03 = CInt(Int(strTemp))
                    Case 4
                        T04 = CInt(Int(strTemp))
                    Case 5
                        T05 = CInt(Int(strTemp))
                    Case 6
                        T06 = CInt(Int(strTemp))
                    Case 7
                        T07 = CInt(Int(strTemp))
                    Case 8
                        T08 = CInt(Int(strTemp))
                    Case 9
                        T09 = CInt(Int(strTemp))
                    Case 10
                        T10 = CInt(Int(strTemp))
                    Case 11
                        T11 = CInt(Int(strTemp))
                    Case 12
                        T12 = CInt(Int(strTemp))
                    Case 13
                        T13 = CInt(Int(strTemp))
                    Case 14
                        T14 = CInt(Int(strTemp))
                    Case 15
                        T15 = CInt(Int(strTemp))
                    Case 16
                        T16 = CInt(Int(strTemp))
                    Case 17
                        T17 = CInt(Int(strTemp))
                    Case 18
                        T18 = CInt(Int(strTemp))
                    Case 19
                        T19 = CInt(Int(strTemp))
                    Case 20
                        T20 = CInt(Int(strTemp))
                    Case 21
                        T21 = CInt(Int(strTemp))
                    Case 22
                        T22 = CInt(Int(strTemp))
                    Case 23
                        T23 = CInt(Int(strTemp))
                    Case 24
                        T24 = CInt(Int(strTemp))
                    Case 25
                        T25 = CInt(Int(strTemp))
                End Select
                k = k + 1S
                strTemp = ""
            End If
        Next i

    End Sub

End Module
