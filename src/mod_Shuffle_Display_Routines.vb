Module mod_Shuffle_Display_Routines

' Not used anymore due to Slide_Em 1.03 Shuffle routine update!
Sub Key_and_Tile_Values()
Call Shuffle_Keys()
Call Shuffle_Tiles()
Call Get_Key_Values()
Call Get_Tile_Values()
End Sub

' Not used anymore due to Slide_Em 1.03 Shuffle routine update!
Sub Shuffle_Keys()
' Only indices 1 to 25 are ever drawn, so index 0 and indices 26 and 27 of both arrays are never
' marked and stay 0.
Dim HasBeenUsed(27) As Integer
Dim Location(27) As Integer

' Initialize the values for the parameters
Randomize()
I = 0
J = 0
strAllKeys = ""
strChar = ""
strTemp = ""
    ' Calculate a random number (1-25) based on the Rnd method.
    I = Int(Rnd() * 25 + 1)
    ' Set the Location array.
    For J = 1 To 25

        ' Set the flag to false for the first pass.
        Do While HasBeenUsed(I) = 1
            ' Calculate a random number (1-25) based on the Rnd method.
            I = Int(Rnd() * 25 + 1)
        Loop

        ' Set the flag to true and insert the number to the array
        HasBeenUsed(I) = 1
        ' The redraw loop above leaves this slot with a value not yet used, so Location(1) to
        ' Location(25) end up holding each of 1 to 25 exactly once.
        Location(J) = I
    Next J
    ' Loop through the array using the indices as part of the string to
    ' insert into a list box or text box.
    For I = 0 To 27
        ' Slots 0, 26 and 27 add "-0" at the front and "-0-0" at the end, which the trim below
        ' removes.
        strChar = CStr(Location(I))
        strTemp = strTemp & Chr(45) & strChar
    Next I
' Chop off the excess characters from the front of the returned value
strTemp = Left(strTemp, 69)
' Any order of 1 to 25 has 9 one-digit and 16 two-digit numbers, 41 digits in all, so the built
' string is always 72 characters long. Left 69 drops the final "0-0", and Right 66 drops the
' leading "-0-". That leaves "a1-a2-...-a25-", which keeps a trailing dash.
strAllKeys = Right(strTemp, 66)
End Sub

' Not used anymore due to Slide_Em 1.03 Shuffle routine update!
Sub Shuffle_Tiles()
Dim HasBeenUsed(27) As Integer
Dim Location(27) As Integer

' Initialize the values for the parameters
Randomize()
I = 0
J = 0
strAllTiles = ""
strChar = ""
strTemp = ""
    ' Calculate a random number (1-25) based on the Rnd method.
    I = Int(Rnd() * 25 + 1)
    ' Set the Location array.
    For J = 1 To 25

        ' Set the flag to false for the first pass.
        Do While HasBeenUsed(I) = 1
            ' Calculate a random number (1-25) based on the Rnd method.
            I = Int(Rnd() * 25 + 1)
        Loop

        ' Set the flag to true and insert the number to the array
        HasBeenUsed(I) = 1
        Location(J) = I
    Next J
    ' Loop through the array using the indices as part of the string to
    ' insert into a list box or text box.
    For I = 0 To 27
        strChar = CStr(Location(I))
        strTemp = strTemp & Chr(45) & strChar
    Next I
' Chop off the excess characters from the front of the returned value
strTemp = Left(strTemp, 69)
' The trim works the same way as for the keys, and the result again ends with a dash.
strAllTiles = Right(strTemp, 66)
End Sub

' Not used anymore due to Slide_Em 1.03 Shuffle routine update!
Sub Get_Key_Values()
' A GamePattern of 1 parses the shuffled string. Any other value sets the keys to 1 to 25 in
' order, and strAllKeys is ignored.
If GamePattern = 1 Then ' Random
J = 0
Dim Z As Short
Z = 1
strTemp = ""
J = Len(strAllKeys)

    For I = 1 To J
        ' A value is stored only when a dash is reached, so the trailing dash is what assigns the
        ' 25th key. Without it, K25 would keep its old value.
        If Mid$(strAllKeys, I, 1) <> Chr(45) Then
            strTemp = strTemp & Mid$(strAllKeys, I, 1)
        Else
            Select Case Z
                Case 1       ' We have found our first
                                                'Key and need to extract it.
                    K01 = Int(strTemp)              'acquire data and set it
                Case 2
                    K02 = Int(strTemp)
                Case 3
                    K03 = Int(strTemp)
                Case 4
                    K04 = Int(strTemp)
                Case 5
                    K05 = Int(strTemp)
                Case 6
                    K06 = Int(strTemp)
                Case 7
                    K07 = Int(strTemp)
                Case 8
                    K08 = Int(strTemp)
                Case 9
                    K09 = Int(strTemp)
                Case 10
                    K10 = Int(strTemp)
                Case 11
                    K11 = Int(strTemp)
                Case 12
                    K12 = Int(strTemp)
                Case 13
                    K13 = Int(strTemp)
                Case 14
                    K14 = Int(strTemp)
                Case 15
                    K15 = Int(strTemp)
                Case 16
                    K16 = Int(strTemp)
                Case 17
                    K17 = Int(strTemp)
                Case 18
                    K18 = Int(strTemp)
                Case 19
                    K19 = Int(strTemp)
                Case 20
                    K20 = Int(strTemp)
                Case 21
                    K21 = Int(strTemp)
                Case 22
                    K22 = Int(strTemp)
                Case 23
                    K23 = Int(strTemp)
                Case 24
                    K24 = Int(strTemp)
                Case 25
                    K25 = Int(strTemp)
            End Select

            ' Add 1 to a variable to increment to the next Key.
            Z = Z + 1

            ' Reset TempKeyStr variable to zero & get new 'Key value.
            strTemp = ""
        End If
    Next I
Else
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

' Not used anymore due to Slide_Em 1.03 Shuffle routine update!
Sub Get_Tile_Values()
J = 0
Dim Z As Short
Z = 1
strTemp = ""
J = Len(strAllTiles)

    ' Unlike the keys, the tiles are always parsed from strAllTiles, whatever the game pattern.
    For I = 1 To J
        If Mid$(strAllTiles, I, 1) <> Chr(45) Then
            strTemp = strTemp & Mid$(strAllTiles, I, 1)
        Else
            Select Case Z
                Case 1       ' We have found our first
               'Tile and need to extract it.
                    T01 = Int(strTemp)              'acquire data and set it
                Case 2
                    T02 = Int(strTemp)
                Case 3
                    T03 = Int(strTemp)
                Case 4
                    T04 = Int(strTemp)
                Case 5
                    T05 = Int(strTemp)
                Case 6
                    T06 = Int(strTemp)
                Case 7
                    T07 = Int(strTemp)
                Case 8
                    T08 = Int(strTemp)
                Case 9
                    T09 = Int(strTemp)
                Case 10
                    T10 = Int(strTemp)
                Case 11
                    T11 = Int(strTemp)
                Case 12
                    T12 = Int(strTemp)
                Case 13
                    T13 = Int(strTemp)
                Case 14
                    T14 = Int(strTemp)
                Case 15
                    T15 = Int(strTemp)
                Case 16
                    T16 = Int(strTemp)
                Case 17
                    T17 = Int(strTemp)
                Case 18
                    T18 = Int(strTemp)
                Case 19
                    T19 = Int(strTemp)
                Case 20
                    T20 = Int(strTemp)
                Case 21
                    T21 = Int(strTemp)
                Case 22
                    T22 = Int(strTemp)
                Case 23
                    T23 = Int(strTemp)
                Case 24
                    T24 = Int(strTemp)
                Case 25
                    T25 = Int(strTemp)
            End Select

            ' Add 1 to a variable to increment to the next Tile.
            Z = Z + 1

            ' Reset TileStr variable to zero & get new Tile value.
            strTemp = ""
        End If
    Next I
End Sub

End Module
