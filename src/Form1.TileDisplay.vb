Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Puts the starting picture on all 24 tiles from the set that TileGraphics selects. Values 1
    ''' to 6 pick Form_G_1 to Form_G_6. For example, TileGraphics = 4 gives pic_17 the image of
    ''' Form_G_4.pic_17. Any other value matches no branch, so every tile keeps the image it already
    ''' had and nothing signals it. Each block sets only its own tile, so the order of the blocks
    ''' does not change the result.
    ''' </summary>
    Public Sub Display_Initial_Tiles()
        ' The range test here is stricter than in Tile_Set below. Any tile changes only when
        ' TileGraphics is exactly 1 to 6, whereas Tile_Set sends every other value to Form_G_6.
        ' Rewriting these blocks as a call to Tile_Set would therefore change what the board shows
        ' for an out-of-range value.
        If TileGraphics = 1 Then
            ' Tile N always takes box N of the set form, never another index. A set form that
            ' lacked any of pic_01 to pic_24 would stop this method from compiling.
            pic_01.Image = Form_G_1.pic_01.Image
        ElseIf TileGraphics = 2 Then
            pic_01.Image = Form_G_2.pic_01.Image
        ElseIf TileGraphics = 3 Then
            pic_01.Image = Form_G_3.pic_01.Image
        ElseIf TileGraphics = 4 Then
            pic_01.Image = Form_G_4.pic_01.Image
        ElseIf TileGraphics = 5 Then
            pic_01.Image = Form_G_5.pic_01.Image
        ElseIf TileGraphics = 6 Then
            ' Set 6 is reached here only by the exact value 6. A value such as 0 or 7 falls
            ' through all six tests, and pic_01 keeps its previous image.
            pic_01.Image = Form_G_6.pic_01.Image
        End If
        ' Each block below follows the pattern of tile 1 for the next tile: six branches, one per
        ' set form.
        If TileGraphics = 1 Then
            ' Unlike Display_Tiles, this method never gives a tile pic_Black and never touches
            ' BlackSquare. Tile N simply shows piece N of the chosen set, so BlackSquare has to be
            ' set elsewhere before a click can move anything.
            pic_02.Image = Form_G_1.pic_02.Image
        ElseIf TileGraphics = 2 Then
            pic_02.Image = Form_G_2.pic_02.Image
        ElseIf TileGraphics = 3 Then
            pic_02.Image = Form_G_3.pic_02.Image
        ElseIf TileGraphics = 4 Then
            pic_02.Image = Form_G_4.pic_02.Image
        ElseIf TileGraphics = 5 Then
            pic_02.Image = Form_G_5.pic_02.Image
        ElseIf TileGraphics = 6 Then
            pic_02.Image = Form_G_6.pic_02.Image
        End If
        ' Nothing in this method assigns TileGraphics, so every block takes the same branch number
        ' and the tiles all come from one set form rather than a mix of sets.
        If TileGraphics = 1 Then
            pic_03.Image = Form_G_1.pic_03.Image
        ElseIf TileGraphics = 2 Then
            pic_03.Image = Form_G_2.pic_03.Image
        ElseIf TileGraphics = 3 Then
            pic_03.Image = Form_G_3.pic_03.Image
        ElseIf TileGraphics = 4 Then
            pic_03.Image = Form_G_4.pic_03.Image
        ElseIf TileGraphics = 5 Then
            pic_03.Image = Form_G_5.pic_03.Image
        ElseIf TileGraphics = 6 Then
            pic_03.Image = Form_G_6.pic_03.Image
        End If
        If TileGraphics = 1 Then
            pic_04.Image = Form_G_1.pic_04.Image
        ElseIf TileGraphics = 2 Then
            pic_04.Image = Form_G_2.pic_04.Image
        ElseIf TileGraphics = 3 Then
            pic_04.Image = Form_G_3.pic_04.Image
        ElseIf TileGraphics = 4 Then
            pic_04.Image = Form_G_4.pic_04.Image
        ElseIf TileGraphics = 5 Then
            pic_04.Image = Form_G_5.pic_04.Image
        ElseIf TileGraphics = 6 Then
            pic_04.Image = Form_G_6.pic_04.Image
        End If
        If TileGraphics = 1 Then
            pic_05.Image = Form_G_1.pic_05.Image
        ElseIf TileGraphics = 2 Then
            pic_05.Image = Form_G_2.pic_05.Image
        ElseIf TileGraphics = 3 Then
            pic_05.Image = Form_G_3.pic_05.Image
        ElseIf TileGraphics = 4 Then
            pic_05.Image = Form_G_4.pic_05.Image
        ElseIf TileGraphics = 5 Then
            pic_05.Image = Form_G_5.pic_05.Image
        ElseIf TileGraphics = 6 Then
            pic_05.Image = Form_G_6.pic_05.Image
        End If
        If TileGraphics = 1 Then
            pic_06.Image = Form_G_1.pic_06.Image
        ElseIf TileGraphics = 2 Then
            pic_06.Image = Form_G_2.pic_06.Image
        ElseIf TileGraphics = 3 Then
            pic_06.Image = Form_G_3.pic_06.Image
        ElseIf TileGraphics = 4 Then
            pic_06.Image = Form_G_4.pic_06.Image
        ElseIf TileGraphics = 5 Then
            pic_06.Image = Form_G_5.pic_06.Image
        ElseIf TileGraphics = 6 Then
            pic_06.Image = Form_G_6.pic_06.Image
        End If
        If TileGraphics = 1 Then
            pic_07.Image = Form_G_1.pic_07.Image
        ElseIf TileGraphics = 2 Then
            pic_07.Image = Form_G_2.pic_07.Image
        ElseIf TileGraphics = 3 Then
            pic_07.Image = Form_G_3.pic_07.Image
        ElseIf TileGraphics = 4 Then
            pic_07.Image = Form_G_4.pic_07.Image
        ElseIf TileGraphics = 5 Then
            pic_07.Image = Form_G_5.pic_07.Image
        ElseIf TileGraphics = 6 Then
            pic_07.Image = Form_G_6.pic_07.Image
        End If
        If TileGraphics = 1 Then
            pic_08.Image = Form_G_1.pic_08.Image
        ElseIf TileGraphics = 2 Then
            pic_08.Image = Form_G_2.pic_08.Image
        ElseIf TileGraphics = 3 Then
            pic_08.Image = Form_G_3.pic_08.Image
        ElseIf TileGraphics = 4 Then
            pic_08.Image = Form_G_4.pic_08.Image
        ElseIf TileGraphics = 5 Then
            pic_08.Image = Form_G_5.pic_08.Image
        ElseIf TileGraphics = 6 Then
            pic_08.Image = Form_G_6.pic_08.Image
        End If
        If TileGraphics = 1 Then
            pic_09.Image = Form_G_1.pic_09.Image
        ElseIf TileGraphics = 2 Then
            pic_09.Image = Form_G_2.pic_09.Image
        ElseIf TileGraphics = 3 Then
            pic_09.Image = Form_G_3.pic_09.Image
        ElseIf TileGraphics = 4 Then
            pic_09.Image = Form_G_4.pic_09.Image
        ElseIf TileGraphics = 5 Then
            pic_09.Image = Form_G_5.pic_09.Image
        ElseIf TileGraphics = 6 Then
            pic_09.Image = Form_G_6.pic_09.Image
        End If
        If TileGraphics = 1 Then
            pic_10.Image = Form_G_1.pic_10.Image
        ElseIf TileGraphics = 2 Then
            pic_10.Image = Form_G_2.pic_10.Image
        ElseIf TileGraphics = 3 Then
            pic_10.Image = Form_G_3.pic_10.Image
        ElseIf TileGraphics = 4 Then
            pic_10.Image = Form_G_4.pic_10.Image
        ElseIf TileGraphics = 5 Then
            pic_10.Image = Form_G_5.pic_10.Image
        ElseIf TileGraphics = 6 Then
            pic_10.Image = Form_G_6.pic_10.Image
        End If
        If TileGraphics = 1 Then
            pic_11.Image = Form_G_1.pic_11.Image
        ElseIf TileGraphics = 2 Then
            pic_11.Image = Form_G_2.pic_11.Image
        ElseIf TileGraphics = 3 Then
            pic_11.Image = Form_G_3.pic_11.Image
        ElseIf TileGraphics = 4 Then
            pic_11.Image = Form_G_4.pic_11.Image
        ElseIf TileGraphics = 5 Then
            pic_11.Image = Form_G_5.pic_11.Image
        ElseIf TileGraphics = 6 Then
            pic_11.Image = Form_G_6.pic_11.Image
        End If
        If TileGraphics = 1 Then
            pic_12.Image = Form_G_1.pic_12.Image
        ElseIf TileGraphics = 2 Then
            pic_12.Image = Form_G_2.pic_12.Image
        ElseIf TileGraphics = 3 Then
            pic_12.Image = Form_G_3.pic_12.Image
        ElseIf TileGraphics = 4 Then
            pic_12.Image = Form_G_4.pic_12.Image
        ElseIf TileGraphics = 5 Then
            pic_12.Image = Form_G_5.pic_12.Image
        ElseIf TileGraphics = 6 Then
            pic_12.Image = Form_G_6.pic_12.Image
        End If
        If TileGraphics = 1 Then
            pic_13.Image = Form_G_1.pic_13.Image
        ElseIf TileGraphics = 2 Then
            pic_13.Image = Form_G_2.pic_13.Image
        ElseIf TileGraphics = 3 Then
            pic_13.Image = Form_G_3.pic_13.Image
        ElseIf TileGraphics = 4 Then
            pic_13.Image = Form_G_4.pic_13.Image
        ElseIf TileGraphics = 5 Then
            pic_13.Image = Form_G_5.pic_13.Image
        ElseIf TileGraphics = 6 Then
            pic_13.Image = Form_G_6.pic_13.Image
        End If
        If TileGraphics = 1 Then
            pic_14.Image = Form_G_1.pic_14.Image
        ElseIf TileGraphics = 2 Then
            pic_14.Image = Form_G_2.pic_14.Image
        ElseIf TileGraphics = 3 Then
            pic_14.Image = Form_G_3.pic_14.Image
        ElseIf TileGraphics = 4 Then
            pic_14.Image = Form_G_4.pic_14.Image
        ElseIf TileGraphics = 5 Then
            pic_14.Image = Form_G_5.pic_14.Image
        ElseIf TileGraphics = 6 Then
            pic_14.Image = Form_G_6.pic_14.Image
        End If
        If TileGraphics = 1 Then
            pic_15.Image = Form_G_1.pic_15.Image
        ElseIf TileGraphics = 2 Then
            pic_15.Image = Form_G_2.pic_15.Image
        ElseIf TileGraphics = 3 Then
            pic_15.Image = Form_G_3.pic_15.Image
        ElseIf TileGraphics = 4 Then
            pic_15.Image = Form_G_4.pic_15.Image
        ElseIf TileGraphics = 5 Then
            pic_15.Image = Form_G_5.pic_15.Image
        ElseIf TileGraphics = 6 Then
            pic_15.Image = Form_G_6.pic_15.Image
        End If
        If TileGraphics = 1 Then
            pic_16.Image = Form_G_1.pic_16.Image
        ElseIf TileGraphics = 2 Then
            pic_16.Image = Form_G_2.pic_16.Image
        ElseIf TileGraphics = 3 Then
            pic_16.Image = Form_G_3.pic_16.Image
        ElseIf TileGraphics = 4 Then
            pic_16.Image = Form_G_4.pic_16.Image
        ElseIf TileGraphics = 5 Then
            pic_16.Image = Form_G_5.pic_16.Image
        ElseIf TileGraphics = 6 Then
            pic_16.Image = Form_G_6.pic_16.Image
        End If
        If TileGraphics = 1 Then
            pic_17.Image = Form_G_1.pic_17.Image
        ElseIf TileGraphics = 2 Then
            pic_17.Image = Form_G_2.pic_17.Image
        ElseIf TileGraphics = 3 Then
            pic_17.Image = Form_G_3.pic_17.Image
        ElseIf TileGraphics = 4 Then
            pic_17.Image = Form_G_4.pic_17.Image
        ElseIf TileGraphics = 5 Then
            pic_17.Image = Form_G_5.pic_17.Image
        ElseIf TileGraphics = 6 Then
            pic_17.Image = Form_G_6.pic_17.Image
        End If
        If TileGraphics = 1 Then
            pic_18.Image = Form_G_1.pic_18.Image
        ElseIf TileGraphics = 2 Then
            pic_18.Image = Form_G_2.pic_18.Image
        ElseIf TileGraphics = 3 Then
            pic_18.Image = Form_G_3.pic_18.Image
        ElseIf TileGraphics = 4 Then
            pic_18.Image = Form_G_4.pic_18.Image
        ElseIf TileGraphics = 5 Then
            pic_18.Image = Form_G_5.pic_18.Image
        ElseIf TileGraphics = 6 Then
            pic_18.Image = Form_G_6.pic_18.Image
        End If
        If TileGraphics = 1 Then
            pic_19.Image = Form_G_1.pic_19.Image
        ElseIf TileGraphics = 2 Then
            pic_19.Image = Form_G_2.pic_19.Image
        ElseIf TileGraphics = 3 Then
            pic_19.Image = Form_G_3.pic_19.Image
        ElseIf TileGraphics = 4 Then
            pic_19.Image = Form_G_4.pic_19.Image
        ElseIf TileGraphics = 5 Then
            pic_19.Image = Form_G_5.pic_19.Image
        ElseIf TileGraphics = 6 Then
            pic_19.Image = Form_G_6.pic_19.Image
        End If
        If TileGraphics = 1 Then
            pic_20.Image = Form_G_1.pic_20.Image
        ElseIf TileGraphics = 2 Then
            pic_20.Image = Form_G_2.pic_20.Image
        ElseIf TileGraphics = 3 Then
            pic_20.Image = Form_G_3.pic_20.Image
        ElseIf TileGraphics = 4 Then
            pic_20.Image = Form_G_4.pic_20.Image
        ElseIf TileGraphics = 5 Then
            pic_20.Image = Form_G_5.pic_20.Image
        ElseIf TileGraphics = 6 Then
            pic_20.Image = Form_G_6.pic_20.Image
        End If
        If TileGraphics = 1 Then
            pic_21.Image = Form_G_1.pic_21.Image
        ElseIf TileGraphics = 2 Then
            pic_21.Image = Form_G_2.pic_21.Image
        ElseIf TileGraphics = 3 Then
            pic_21.Image = Form_G_3.pic_21.Image
        ElseIf TileGraphics = 4 Then
            pic_21.Image = Form_G_4.pic_21.Image
        ElseIf TileGraphics = 5 Then
            pic_21.Image = Form_G_5.pic_21.Image
        ElseIf TileGraphics = 6 Then
            pic_21.Image = Form_G_6.pic_21.Image
        End If
        If TileGraphics = 1 Then
            pic_22.Image = Form_G_1.pic_22.Image
        ElseIf TileGraphics = 2 Then
            pic_22.Image = Form_G_2.pic_22.Image
        ElseIf TileGraphics = 3 Then
            pic_22.Image = Form_G_3.pic_22.Image
        ElseIf TileGraphics = 4 Then
            pic_22.Image = Form_G_4.pic_22.Image
        ElseIf TileGraphics = 5 Then
            pic_22.Image = Form_G_5.pic_22.Image
        ElseIf TileGraphics = 6 Then
            pic_22.Image = Form_G_6.pic_22.Image
        End If
        ' If a set form's box holds no image, the tile is given Nothing and shows blank. No error
        ' is raised, and the remaining blocks still run.
        If TileGraphics = 1 Then
            pic_23.Image = Form_G_1.pic_23.Image
        ElseIf TileGraphics = 2 Then
            pic_23.Image = Form_G_2.pic_23.Image
        ElseIf TileGraphics = 3 Then
            pic_23.Image = Form_G_3.pic_23.Image
        ElseIf TileGraphics = 4 Then
            pic_23.Image = Form_G_4.pic_23.Image
        ElseIf TileGraphics = 5 Then
            pic_23.Image = Form_G_5.pic_23.Image
        ElseIf TileGraphics = 6 Then
            pic_23.Image = Form_G_6.pic_23.Image
        End If
        ' Tile 24 is the last box that gets a picture here. Any tile added to the board needs its
        ' own block and a box with the same name on each of the six set forms.
        If TileGraphics = 1 Then
            pic_24.Image = Form_G_1.pic_24.Image
        ElseIf TileGraphics = 2 Then
            pic_24.Image = Form_G_2.pic_24.Image
        ElseIf TileGraphics = 3 Then
            pic_24.Image = Form_G_3.pic_24.Image
        ElseIf TileGraphics = 4 Then
            pic_24.Image = Form_G_4.pic_24.Image
        ElseIf TileGraphics = 5 Then
            pic_24.Image = Form_G_5.pic_24.Image
        ElseIf TileGraphics = 6 Then
            pic_24.Image = Form_G_6.pic_24.Image
        End If
    End Sub
    ''' <summary>
    ''' Shows the key of a new game: key square N takes the key piece (pic_101 to pic_125) whose
    ''' number matches the value of KN, from the set that TileGraphics selects.
    ''' </summary>
    Public Sub Display_Keys()
        ' This builds a snapshot of K01 to K25 in board order, so Keys(0) holds K01 and Keys(24)
        ' holds K25. The loop reads square N as Keys(N - 1). Because the elements are Integer
        ' values, a change to a KN field after this line does not reach the array during the loop.
        Dim Keys() As Integer = {K01, K02, K03, K04, K05, K06, K07, K08, K09, K10, K11, K12, K13, K14, K15, K16, K17, K18, K19, K20, K21, K22, K23, K24, K25}
        ' The loop covers all 25 key squares, one more than Display_Initial_Tiles fills. Each pass
        ' sets only the key square named by K, so squares already set stay as they are if a later
        ' pass fails.
        For K = 1 To 25
            ' For K = 7 and K07 = 12, the target is "pic_K_07" inside pic_KeyFrame and the source
            ' is "pic_112" on the set form. Format(K, "00") supplies the leading zero the key
            ' names carry, while 100 + KN already gives three digits for 1 to 25. Controls(name)
            ' searches only the direct children of its container and returns Nothing for an
            ' unknown name, so a missing box ends the loop with a null reference before the later
            ' squares are set.
            CType(pic_KeyFrame.Controls("pic_K_" & Format(K, "00")), PictureBox).Image = _
                CType(Tile_Set().Controls("pic_" & (100 + Keys(K - 1))), PictureBox).Image
        Next K
    End Sub
    ''' <summary>
    ''' Shows the board of a new game: square N takes the board piece (pic_01 to pic_25) whose number
    ''' matches the value of TN. Value 25 is the empty square: it shows pic_Black, and BlackSquare
    ''' records where it is for the tile handlers.
    ''' </summary>
    Public Sub Display_Tiles()
        ' This is the same kind of snapshot as Keys: Tiles(N - 1) holds TN for board square N,
        ' read once before the loop starts.
        Dim Tiles() As Integer = {T01, T02, T03, T04, T05, T06, T07, T08, T09, T10, T11, T12, T13, T14, T15, T16, T17, T18, T19, T20, T21, T22, T23, T24, T25}
        For K = 1 To 25
            ' Value 25 marks the empty square. If more than one TN is 25, BlackSquare ends at the
            ' last such square in board order. If none is 25, BlackSquare keeps whatever value it
            ' held before this call.
            If Tiles(K - 1) = 25 Then
                ' The empty square takes pic_Black's image rather than a piece from the set, so it
                ' looks the same whichever tile set is active.
                CType(pic_Frame.Controls("pic_" & Format(K, "00")), PictureBox).Image = pic_Black.Image
                ' The move handlers use BlackSquare to choose which neighbouring box receives the
                ' clicked tile's image and which box is tested as empty. This value therefore has
                ' to name the square given pic_Black on the line above.
                BlackSquare = K
            Else
                ' For K = 3 and T03 = 7, square pic_03 in pic_Frame takes the image of pic_07 on
                ' the set form. The "00" format makes both names match the two-digit control
                ' names; without it, K = 3 would look up "pic_3". The lookup on the set form is
                ' also by name among its direct children, so a TN outside 1 to 24 names no box
                ' there and stops the loop.
                CType(pic_Frame.Controls("pic_" & Format(K, "00")), PictureBox).Image = _
                    CType(Tile_Set().Controls("pic_" & Format(Tiles(K - 1), "00")), PictureBox).Image
            End If
        Next K
    End Sub
    ''' <summary>
    ''' The tile set form for TileGraphics; as in the Graphics menu, a value outside 1 to 5 is set 6.
    ''' </summary>
    Private Function Tile_Set() As System.Windows.Forms.Form
        ' TileGraphics is read on every call. Display_Keys and Display_Tiles call this once per
        ' square, so each square uses whichever set TileGraphics names at the moment that square
        ' is drawn.
        Select Case TileGraphics
            Case 1 : Return Form_G_1
            Case 2 : Return Form_G_2
            Case 3 : Return Form_G_3
            Case 4 : Return Form_G_4
            Case 5 : Return Form_G_5
            ' Case Else takes 0, negative values and anything above 5. Every possible value of
            ' TileGraphics therefore maps to one of the six set forms, and callers need no range
            ' check of their own.
            Case Else : Return Form_G_6
        End Select
    End Function
End Class
