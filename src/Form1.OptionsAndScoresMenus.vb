Imports System.Environment
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Runs each time the Graphics menu is highlighted, so the check marks always follow
    ''' TileGraphics even when it was changed elsewhere, such as through the examples dialog.
    ''' Exactly one item is checked, and it is also disabled. That keeps the current format from
    ''' being clicked again, since its click handler would show a change notice with nothing
    ''' changed. Any value outside 1 to 5, including 0, falls to the last branch and shows format 6.
    ''' </summary>
    Private Sub mnu_Options_Graphics_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Graphics.Select

        '*************************************************************************************************************
        'Purpose: to describe the graphics format that was selected (if any) and to control the availability
        '         of the other graphics formats
        '*************************************************************************************************************

        'GRAPHICS FORMAT 1 SELECTED:
        If TileGraphics = 1 Then
            mnu_Options_Graphics_1.Checked = True
            mnu_Options_Graphics_1.Enabled = False
            mnu_Options_Graphics_2.Checked = False
            mnu_Options_Graphics_2.Enabled = True
            mnu_Options_Graphics_3.Checked = False
            mnu_Options_Graphics_3.Enabled = True
            mnu_Options_Graphics_4.Checked = False
            mnu_Options_Graphics_4.Enabled = True
            mnu_Options_Graphics_5.Checked = False
            mnu_Options_Graphics_5.Enabled = True
            mnu_Options_Graphics_6.Checked = False
            mnu_Options_Graphics_6.Enabled = True
            '---------------------------------------
            'GRAPHICS FORMAT 2 SELECTED:
        ElseIf TileGraphics = 2 Then
            mnu_Options_Graphics_1.Checked = False
            mnu_Options_Graphics_1.Enabled = True
            mnu_Options_Graphics_2.Checked = True
            mnu_Options_Graphics_2.Enabled = False
            mnu_Options_Graphics_3.Checked = False
            mnu_Options_Graphics_3.Enabled = True
            mnu_Options_Graphics_4.Checked = False
            mnu_Options_Graphics_4.Enabled = True
            mnu_Options_Graphics_5.Checked = False
            mnu_Options_Graphics_5.Enabled = True
            mnu_Options_Graphics_6.Checked = False
            mnu_Options_Graphics_6.Enabled = True
            '---------------------------------------
            'GRAPHICS FORMAT 3 SELECTED:
        ElseIf TileGraphics = 3 Then
            mnu_Options_Graphics_1.Checked = False
            mnu_Options_Graphics_1.Enabled = True
            mnu_Options_Graphics_2.Checked = False
            mnu_Options_Graphics_2.Enabled = True
            mnu_Options_Graphics_3.Checked = True
            mnu_Options_Graphics_3.Enabled = False
            mnu_Options_Graphics_4.Checked = False
            mnu_Options_Graphics_4.Enabled = True
            mnu_Options_Graphics_5.Checked = False
            mnu_Options_Graphics_5.Enabled = True
            mnu_Options_Graphics_6.Checked = False
            mnu_Options_Graphics_6.Enabled = True
            '---------------------------------------
            'GRAPHICS FORMAT 4 SELECTED:
        ElseIf TileGraphics = 4 Then
            mnu_Options_Graphics_1.Checked = False
            mnu_Options_Graphics_1.Enabled = True
            mnu_Options_Graphics_2.Checked = False
            mnu_Options_Graphics_2.Enabled = True
            mnu_Options_Graphics_3.Checked = False
            mnu_Options_Graphics_3.Enabled = True
            mnu_Options_Graphics_4.Checked = True
            mnu_Options_Graphics_4.Enabled = False
            mnu_Options_Graphics_5.Checked = False
            mnu_Options_Graphics_5.Enabled = True
            mnu_Options_Graphics_6.Checked = False
            mnu_Options_Graphics_6.Enabled = True
            '---------------------------------------
            'GRAPHICS FORMAT 5 SELECTED:
        ElseIf TileGraphics = 5 Then
            mnu_Options_Graphics_1.Checked = False
            mnu_Options_Graphics_1.Enabled = True
            mnu_Options_Graphics_2.Checked = False
            mnu_Options_Graphics_2.Enabled = True
            mnu_Options_Graphics_3.Checked = False
            mnu_Options_Graphics_3.Enabled = True
            mnu_Options_Graphics_4.Checked = False
            mnu_Options_Graphics_4.Enabled = True
            mnu_Options_Graphics_5.Checked = True
            mnu_Options_Graphics_5.Enabled = False
            mnu_Options_Graphics_6.Checked = False
            mnu_Options_Graphics_6.Enabled = True
            '---------------------------------------
            'GRAPHICS FORMAT 6 SELECTED:
        Else
            mnu_Options_Graphics_1.Checked = False
            mnu_Options_Graphics_1.Enabled = True
            mnu_Options_Graphics_2.Checked = False
            mnu_Options_Graphics_2.Enabled = True
            mnu_Options_Graphics_3.Checked = False
            mnu_Options_Graphics_3.Enabled = True
            mnu_Options_Graphics_4.Checked = False
            mnu_Options_Graphics_4.Enabled = True
            mnu_Options_Graphics_5.Checked = False
            mnu_Options_Graphics_5.Enabled = True
            mnu_Options_Graphics_6.Checked = True
            mnu_Options_Graphics_6.Enabled = False
        End If

    End Sub

    Private Sub mnu_Options_Graphics_Examples_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Graphics_Examples.Click

        '*****************************************************************************************
        'PURPOSE: TO PROVIDE DIRECT ACCESS TO A FORM THAT ALLOWS EACH OF THE AVAILABLE
        '         GRAPHICS FORMATS TO BE SELECTED BY CLICKING THE MOUSE
        '*****************************************************************************************

        ' Z holds the format in use before the dialog opens. The dialog may change TileGraphics,
        ' and comparing against Z afterwards is the only thing that decides whether any notice
        ' appears. Z is a shared field, so it must keep this value until the comparisons below
        ' have run.
        Z = TileGraphics          'USED IN MONITORING A CHANGE IN CURRENT GRAPHICS FORMAT AND ENABLING
        'A MESSAGE TO BE DISPLAYED ABOUT HOW THAT CHANGE MAY AFFECT GAME PLAY.

        Refresh_Screen()
        ' ShowDialog blocks until GraphicsForm closes, so TileGraphics is compared only after the
        ' player has finished there.
        GraphicsForm.ShowDialog()

        'DISPLAY IMPORTANT GRAPHICS MESSAGE IF A CHANGE HAS JUST BEEN SELECTED:
        If GameInProgress And Z <> TileGraphics Then
            Msg_Graphics_Notice()           'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
            'START A NEW GAME:
        ElseIf Games_Played = 0 And Z <> TileGraphics Then
            Msg_Graphics_Notice_First()     'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
            'CONTINUE CURRENT GAME!
        ElseIf Games_Played > 0 And Z <> TileGraphics Then
            Msg_Graphics_Notice_Next()      'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_Graphics_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Graphics_1.Click

        '************************************************************************************
        'PURPOSE: TO SELECT A NEW GRAPHICS FORMAT:
        '         IF THE GAME IS IN PROGRESS WHEN THE SELETION TAKES PLACE, THEN A MESSAGE
        '         IS DISPLAYED TO THE PLAYER IN ORDER TO INFORM HIM/HER WHAT IMPACT THE
        '         GRAPHICS CHANGE WILL HAVE ON HIS/HER GAME FOR THE REMAINDER OF THE SESSION.
        '         AFTER THE GRAPHICS CHANGE TAKES PLACE, THE DISPLAY WILL BE CHANGED.
        '*************************************************************************************

        Refresh_Screen()
        ' TileGraphics is set before the notice, so anything the notice reads already sees the new
        ' format. Unlike the examples dialog, no before-and-after check is made here. The Select
        ' handler disabling the current item is what keeps this from running for an unchanged
        ' format.
        TileGraphics = 1            'SELECTED GRAPHICS FORMAT 
        If GameInProgress Then
            Msg_Graphics_Notice()           'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played = 0 Then
            Msg_Graphics_Notice_First()     'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played > 0 Then
            Msg_Graphics_Notice_Next()      'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        End If

    End Sub

    ''' <summary>
    ''' Same steps as format 1 with the value 2. The six format handlers differ only in the number
    ''' assigned, so a change to one belongs in all six.
    ''' </summary>
    Private Sub mnu_Options_Graphics_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Graphics_2.Click

        '************************************************************************************
        'PURPOSE: TO SELECT A NEW GRAPHICS FORMAT:
        '         IF THE GAME IS IN PROGRESS WHEN THE SELETION TAKES PLACE, THEN A MESSAGE
        '         IS DISPLAYED TO THE PLAYER IN ORDER TO INFORM HIM/HER WHAT IMPACT THE
        '         GRAPHICS CHANGE WILL HAVE ON HIS/HER GAME FOR THE REMAINDER OF THE SESSION.
        '         AFTER THE GRAPHICS CHANGE TAKES PLACE, THE DISPLAY WILL BE CHANGED.
        '*************************************************************************************

        Refresh_Screen()
        TileGraphics = 2            'SELECTED GRAPHICS FORMAT 
        If GameInProgress Then
            Msg_Graphics_Notice()           'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played = 0 Then
            Msg_Graphics_Notice_First()     'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played > 0 Then
            Msg_Graphics_Notice_Next()      'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_Graphics_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Graphics_3.Click

        '************************************************************************************
        'PURPOSE: TO SELECT A NEW GRAPHICS FORMAT:
        '         IF THE GAME IS IN PROGRESS WHEN THE SELETION TAKES PLACE, THEN A MESSAGE
        '         IS DISPLAYED TO THE PLAYER IN ORDER TO INFORM HIM/HER WHAT IMPACT THE
        '         GRAPHICS CHANGE WILL HAVE ON HIS/HER GAME FOR THE REMAINDER OF THE SESSION.
        '         AFTER THE GRAPHICS CHANGE TAKES PLACE, THE DISPLAY WILL BE CHANGED.
        '*************************************************************************************

        Refresh_Screen()
        TileGraphics = 3            'SELECTED GRAPHICS FORMAT 
        If GameInProgress Then
            Msg_Graphics_Notice()           'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played = 0 Then
            Msg_Graphics_Notice_First()     'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played > 0 Then
            Msg_Graphics_Notice_Next()      'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_Graphics_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Graphics_4.Click

        '************************************************************************************
        'PURPOSE: TO SELECT A NEW GRAPHICS FORMAT:
        '         IF THE GAME IS IN PROGRESS WHEN THE SELETION TAKES PLACE, THEN A MESSAGE
        '         IS DISPLAYED TO THE PLAYER IN ORDER TO INFORM HIM/HER WHAT IMPACT THE
        '         GRAPHICS CHANGE WILL HAVE ON HIS/HER GAME FOR THE REMAINDER OF THE SESSION.
        '         AFTER THE GRAPHICS CHANGE TAKES PLACE, THE DISPLAY WILL BE CHANGED.
        '*************************************************************************************

        Refresh_Screen()
        TileGraphics = 4            'SELECTED GRAPHICS FORMAT 
        If GameInProgress Then
            Msg_Graphics_Notice()           'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played = 0 Then
            Msg_Graphics_Notice_First()     'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played > 0 Then
            Msg_Graphics_Notice_Next()      'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_Graphics_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Graphics_5.Click

        '************************************************************************************
        'PURPOSE: TO SELECT A NEW GRAPHICS FORMAT:
        '         IF THE GAME IS IN PROGRESS WHEN THE SELETION TAKES PLACE, THEN A MESSAGE
        '         IS DISPLAYED TO THE PLAYER IN ORDER TO INFORM HIM/HER WHAT IMPACT THE
        '         GRAPHICS CHANGE WILL HAVE ON HIS/HER GAME FOR THE REMAINDER OF THE SESSION.
        '         AFTER THE GRAPHICS CHANGE TAKES PLACE, THE DISPLAY WILL BE CHANGED.
        '*************************************************************************************

        Refresh_Screen()
        TileGraphics = 5            'SELECTED GRAPHICS FORMAT 
        If GameInProgress Then
            Msg_Graphics_Notice()           'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played = 0 Then
            Msg_Graphics_Notice_First()     'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played > 0 Then
            Msg_Graphics_Notice_Next()      'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_Graphics_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Graphics_6.Click

        '************************************************************************************
        'PURPOSE: TO SELECT A NEW GRAPHICS FORMAT:
        '         IF THE GAME IS IN PROGRESS WHEN THE SELETION TAKES PLACE, THEN A MESSAGE
        '         IS DISPLAYED TO THE PLAYER IN ORDER TO INFORM HIM/HER WHAT IMPACT THE
        '         GRAPHICS CHANGE WILL HAVE ON HIS/HER GAME FOR THE REMAINDER OF THE SESSION.
        '         AFTER THE GRAPHICS CHANGE TAKES PLACE, THE DISPLAY WILL BE CHANGED.
        '*************************************************************************************

        Refresh_Screen()
        TileGraphics = 6            'SELECTED GRAPHICS FORMAT 
        If GameInProgress Then
            Msg_Graphics_Notice()           'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played = 0 Then
            Msg_Graphics_Notice_First()     'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        ElseIf Games_Played > 0 Then
            Msg_Graphics_Notice_Next()      'SEE MODULE MOD_BASIC_ROUTINES.VB
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_FrameColor_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_FrameColor.Select

        '********************************************************************************************************
        'PURPOSE: TO DESCRIBE THE COLOR THAT WAS SELECTED (IF ANY) AND TO CONTROL THE AVAILABILITY OF THE
        '         OTHER COLOR SELECTION (BLUE OR GRAY)
        '********************************************************************************************************

        If FrameColor = 1 Then
            Me.mnu_Options_FrameColor_Blue.Checked = True
            Me.mnu_Options_FrameColor_Blue.Enabled = False
            Me.mnu_Options_FrameColor_Gray.Checked = False
            Me.mnu_Options_FrameColor_Gray.Enabled = True
        Else           'FRAMECOLOR = 2
            Me.mnu_Options_FrameColor_Blue.Checked = False
            Me.mnu_Options_FrameColor_Blue.Enabled = True
            Me.mnu_Options_FrameColor_Gray.Checked = True
            Me.mnu_Options_FrameColor_Gray.Enabled = False
        End If

    End Sub

    Private Sub mnu_Options_FrameColor_Blue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_FrameColor_Blue.Click

        '***************************************************************************************
        'PURPOSE: TO SELECT BLUE AS THE COLOR FOR THE FRAME AROUND THE GAME, FIRST LEVEL AND
        '         FINAL LEVEL PICTURE BOXES
        '***************************************************************************************

        FrameColor = 1
        ' Each assignment shares the Image object held by the FrameForm picture box rather than
        ' making a copy, because Image is a reference type. Disposing that image in FrameForm
        ' would also break what this form shows.
        pic_GamePanel.Image = FrameForm.pic_BlueGameStats.Image
        pic_FreeGames.Image = FrameForm.pic_BlueFreeGames.Image
        ' The blue free-games image is 36 pixels high at y = 230, so its bottom edge sits at 230 +
        ' 36 = 266. The gray handler uses 228 + 38 = 266, which keeps the bottom edge in the same
        ' place while the taller gray image grows upward. Change the location and size together,
        ' and in both handlers.
        pic_FreeGames.Location = New System.Drawing.Point(36, 230)
        pic_FreeGames.Size() = New Size(170, 36)
        pic_KeyFrame.Image = FrameForm.pic_BlueKeyFrame.Image
        pic_KeyFrameLogo.Image = FrameForm.pic_BlueKeyLogo.Image
        pic_KeyFrameMoment.Image = FrameForm.pic_BlueKeyMoment.Image
        pic_Frame.Image = FrameForm.pic_BlueTileFrame.Image
        ' The frame-change timer is started only while Sound is True. With sound off, the new
        ' images are shown and the timer is left as it was. Neither frame handler stops the timer.
        If Sound Then
            Timer_ChangeFrames.Enabled = True
        End If

    End Sub

    Private Sub mnu_Options_FrameColor_Gray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_FrameColor_Gray.Click

        '***************************************************************************************
        'PURPOSE: TO SELECT GRAY AS THE COLOR FOR THE FRAME AROUND THE GAME, FIRST LEVEL AND
        '         FINAL LEVEL PICTURE BOXES
        '***************************************************************************************

        FrameColor = 2
        pic_GamePanel.Image = FrameForm.pic_GrayGameStats.Image
        pic_FreeGames.Image = FrameForm.pic_GrayFreeGames.Image
        ' Gray uses y = 228 with a height of 38 so the bottom edge lands at 266, the same as
        ' blue's 230 + 36. A change to one colour's numbers needs the matching change in the blue
        ' handler.
        pic_FreeGames.Location = New System.Drawing.Point(36, 228)
        pic_FreeGames.Size() = New Size(170, 38)
        pic_KeyFrame.Image = FrameForm.pic_GrayKeyFrame.Image
        pic_KeyFrameLogo.Image = FrameForm.pic_GrayKeyLogo.Image
        pic_KeyFrameMoment.Image = FrameForm.pic_GrayKeyMoment.Image
        pic_Frame.Image = FrameForm.pic_GrayTileFrame.Image
        If Sound Then
            Timer_ChangeFrames.Enabled = True
        End If

    End Sub

    Private Sub mnu_Options_Background_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Background.Select

    End Sub

    Private Sub mnu_Options_Background_Colors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Background_Colors.Click

        '**************************************************************************************************
        'PURPOSE: TO PROVIDE DIRECT ACCESS TO A FORM THAT ALLOWS EACH OF THE AVAILABLE BACKGROUND COLORS
        '         TO BE SELECTED BY CLICKING THE MOUSE.
        '**************************************************************************************************

        Refresh_Screen()
        BackgroundColorForm.ShowDialog()
        ' UseColor is read after the modal dialog closes, so it reflects the choice made there.
        ' Choosing a colour clears the texture image and sets Background to 0, meaning no texture.
        ' This is what lets the default-background item apply texture 1 again later. A
        ' BackgroundColor outside 1 to 12 leaves BackColor unchanged.
        If UseColor Then
            Me.BackgroundImage = Nothing
            Background = 0
            Select Case (BackgroundColor)
                'THE BACKGROUND IS TAN!
                Case 1
                    Me.BackColor = Color.Tan
                    'THE BACKGROUND IS DARK GRAY
                Case 2
                    Me.BackColor = Color.DarkGray
                    'THE BACKGROUND IS SANDY BROWN
                Case 3
                    Me.BackColor = Color.SandyBrown
                    'THE BACKGROUND IS LIGHT STEEL BLUE
                Case 4
                    Me.BackColor = Color.LightSteelBlue
                    'THE BACKGROUND IS PALE VIOLET RED
                Case 5
                    Me.BackColor = Color.PaleVioletRed
                    'THE BACKGROUND IS DARK SEA GREEN
                Case 6
                    Me.BackColor = Color.DarkSeaGreen
                    'THE BACKGROUND IS STEEL BLUE
                Case 7
                    Me.BackColor = Color.SteelBlue
                    'THE BACKGROUND IS DARK SALMON
                Case 8
                    Me.BackColor = Color.DarkSalmon
                    'THE BACKGROUND IS LIGHT SLATE GRAY
                Case 9
                    Me.BackColor = Color.LightSlateGray
                    'THE BACKGROUND IS FIRE BRICK A STRONG RED
                Case 10
                    Me.BackColor = Color.Firebrick
                    'THE BACKGROUND IS ROSY BROWN
                Case 11
                    Me.BackColor = Color.RosyBrown
                    'THE BACKGROUND IS TEAL
                Case 12
                    Me.BackColor = Color.Teal
            End Select
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_Background_Textures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Background_Textures.Click

        '***************************************************************************************************
        'PURPOSE: TO PROVIDE DIRECT ACCESS TO A FORM THAT ALLOWS EACH OF THE AVAILABLE BACKGROUND TEXTURES
        '         TO BE SELECTED BY CLICKING THE MOUSE.
        '***************************************************************************************************

        Refresh_Screen()
        BackgroundForm.ShowDialog()
        If UseTexture Then
            ' For a Color, Nothing is Color.Empty, which returns the form to its default back
            ' colour. BackgroundColor = 0 records that no colour is chosen. A Background outside 1
            ' to 12 leaves the previous image in place, because BackgroundImage is not cleared
            ' first.
            Me.BackColor = Nothing
            BackgroundColor = 0
            Select Case (Background)
                'THE BACKGROUND IS STEEL1!
                Case 1
                    Me.BackgroundImage = BackgroundForm.pic_Background_01.Image
                    'THE BACKGROUND IS STEEL2
                Case 2
                    Me.BackgroundImage = BackgroundForm.pic_Background_02.Image
                    'THE BACKGROUND IS STEEL3
                Case 3
                    Me.BackgroundImage = BackgroundForm.pic_Background_03.Image
                    'THE BACKGROUND IS STEEL4
                Case 4
                    Me.BackgroundImage = BackgroundForm.pic_Background_04.Image
                    'THE BACKGROUND IS STEEL5
                Case 5
                    Me.BackgroundImage = BackgroundForm.pic_Background_05.Image
                    'THE BACKGROUND IS STEEL6
                Case 6
                    Me.BackgroundImage = BackgroundForm.pic_Background_06.Image
                    'THE BACKGROUND IS WOOD1
                Case 7
                    Me.BackgroundImage = BackgroundForm.pic_Background_07.Image
                    'THE BACKGROUND IS WOOD2
                Case 8
                    Me.BackgroundImage = BackgroundForm.pic_Background_08.Image
                    'THE BACKGROUND IS METALS
                Case 9
                    Me.BackgroundImage = BackgroundForm.pic_Background_09.Image
                    'THE BACKGROUND IS MOON
                Case 10
                    Me.BackgroundImage = BackgroundForm.pic_Background_10.Image
                    'THE BACKGROUND IS FOAM
                Case 11
                    Me.BackgroundImage = BackgroundForm.pic_Background_11.Image
                    'THE BACKGROUND IS MOSAIC4TC
                Case 12
                    Me.BackgroundImage = BackgroundForm.pic_Background_12.Image
            End Select
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_Background_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Background_Default.Click

        '********************************************************************************************
        'PURPOSE: TO SELECT THE DEFAULT BACKGROUND
        '********************************************************************************************

        If Background = 1 Then
            Exit Sub
        Else
            Background = 1
            Me.BackgroundImage = BackgroundForm.pic_Background_01.Image
            Refresh_Screen()
        End If

    End Sub

    Private Sub mnu_Options_Top10Sound_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Top10Sound.Select

        '*********************************************************************************************************
        'PURPOSE: TO DESCRIBE THE SOUND SELECTION (IF ANY) FOR WHEN THE NEW HIGH SCORE IS ACHIEVED
        '*********************************************************************************************************

        If Top10Sound = 1 Then
            Me.mnu_Options_Top10Sound_None.Checked = True
            Me.mnu_Options_Top10Sound_None.Enabled = False
            Me.mnu_Options_Top10Sound_Default.Checked = False
            Me.mnu_Options_Top10Sound_Default.Enabled = True
        Else         'TOP10SOUND = 2, 3, OR 4 (CURRENTLY ONLY ONE OPTION EXISTS AT PRESENT)
            Me.mnu_Options_Top10Sound_None.Checked = False
            Me.mnu_Options_Top10Sound_None.Enabled = True
            Me.mnu_Options_Top10Sound_Default.Checked = True
            Me.mnu_Options_Top10Sound_Default.Enabled = False
        End If

    End Sub

    Private Sub mnu_Options_Top10Sound_None_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Top10Sound_None.Click

        '************************************************************************************************
        'PURPOSE: TO SELECT NONE AS THE SOUND FOR WHEN THE NEW HIGH SCORE IS ACHIEVED
        '************************************************************************************************

        Top10Sound = 1
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_Top10Sound_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Top10Sound_Default.Click

        '************************************************************************************************
        'PURPOSE:TO SELECT THE DEFAULT SOUND FOR WHEN THE NEW HIGH SCORE IS ACHIEVED
        '************************************************************************************************

        Top10Sound = 2
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_Top10Sound_TestDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Top10Sound_TestDefault.Click

        '************************************************************************************************
        'PURPOSE: TO ALLOW THE USER A CHANCE TO HEAR THE SOUND FOR WHEN THE NEW HIGH SCORE IS ACHIEVED
        '************************************************************************************************

        Refresh_Screen()
        ' Previewing leaves Top10Sound unchanged. Nothing plays while Sound is False, even though
        ' the menu item stays clickable.
        If Sound Then
            ' WAV_FileName is a shared field read by PlayWAVfile, so it is set immediately before
            ' the call. Any later sound request replaces it.
            WAV_FileName = "top-10.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Options_TileSound_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_TileSound.Select

        '***********************************************************************************************
        'PURPOSE: TO DESCRIBE THE SOUND SELECTION (IF ANY) FOR WHEN A TILE IS MOVED DURING SWAPPING
        '***********************************************************************************************

        If TileSound = 1 Then      'NO SOUND!
            Me.mnu_Options_TileSound_None.Checked = True
            Me.mnu_Options_TileSound_None.Enabled = False
            Me.mnu_Options_TileSound_Soft.Checked = False
            Me.mnu_Options_TileSound_Soft.Enabled = True
            Me.mnu_Options_TileSound_Loud.Checked = False
            Me.mnu_Options_TileSound_Loud.Enabled = True
        ElseIf TileSound = 2 Then  'SOUND TYPE-1. OR. SOFT!
                Me.mnu_Options_TileSound_None.Checked = False
                Me.mnu_Options_TileSound_None.Enabled = True
                Me.mnu_Options_TileSound_Soft.Checked = True
                Me.mnu_Options_TileSound_Soft.Enabled = False
                Me.mnu_Options_TileSound_Loud.Checked = False
                Me.mnu_Options_TileSound_Loud.Enabled = True
        Else                       'SOUND TYPE-2. OR. LOUD!
                Me.mnu_Options_TileSound_None.Checked = False
                Me.mnu_Options_TileSound_None.Enabled = True
                Me.mnu_Options_TileSound_Soft.Checked = False
                Me.mnu_Options_TileSound_Soft.Enabled = True
                Me.mnu_Options_TileSound_Loud.Checked = True
                Me.mnu_Options_TileSound_Loud.Enabled = False
        End If

    End Sub

    Private Sub mnu_Options_TileSound_None_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_TileSound_None.Click

        '********************************************************************************************
        'PURPOSE: TO SELECT NONE AS THE SOUND FOR WHEN A TILE IS MOVED DURING SWAPPING
        '********************************************************************************************

        TileSound = 1
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_TileSound_Soft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_TileSound_Soft.Click

        '********************************************************************************************
        'PURPOSE: TO SELECT THE SOFT SOUND EFFECT FOR WHEN A TILE IS MOVED DURING SWAPPING
        '********************************************************************************************

        TileSound = 2
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_TileSound_TestSoft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_TileSound_TestSoft.Click

        '*********************************************************************************************
        'PURPOSE: TO ALLOW THE USER A CHANCE TO HEAR THE SOFT SOUND EFFECT BEFORE SELECTING IT
        '         AS THE SOUND EFFECT FOR WHEN A TILE IS MOVED DURING SWAPPING
        '*********************************************************************************************

        Refresh_Screen()
        If Sound Then
            ' move-tile-1.wav is the soft sample that goes with TileSound = 2. The loud test plays
            ' move-tile-2.wav, which goes with 3.
            WAV_FileName = "move-tile-1.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Options_TileSound_Loud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_TileSound_Loud.Click

        '**********************************************************************************************
        'PURPOSE: TO SELECT THE LOUD SOUND EFFECT FOR WHEN A TILE IS MOVED DURING SWAPPING
        '**********************************************************************************************

        TileSound = 3
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_TileSound_TestLoud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_TileSound_TestLoud.Click

        '********************************************************************************************
        'PURPOSE: TO ALLOW THE USER A CHANCE TO HEAR THE LOUD SOUND EFFECT BEFORE SELECTING IT
        '         AS THE SOUND EFFECT FOR WHEN A TILE IS MOVED DURING SWAPPING
        '********************************************************************************************

        Refresh_Screen()
        If Sound Then
            WAV_FileName = "move-tile-2.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Options_WinSound_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_WinSound.Select

        '************************************************************************************************
        'PURPOSE: TO DESCRIBE THE SOUND SELECTION (IF ANY) FOR WHEN THE GAME HAS BEEN WON (SOLVED)
        '************************************************************************************************

        If WinSound = 1 Then           'NO SOUND!
            Me.mnu_Options_WinSound_None.Checked = True
            Me.mnu_Options_WinSound_None.Enabled = False
            Me.mnu_Options_WinSound_Clapping.Checked = False
            Me.mnu_Options_WinSound_Clapping.Enabled = True
            Me.mnu_Options_WinSound_DrumRoll.Checked = False
            Me.mnu_Options_WinSound_DrumRoll.Enabled = True
            Me.mnu_Options_WinSound_Fanfare.Checked = False
            Me.mnu_Options_WinSound_Fanfare.Enabled = True
        ElseIf WinSound = 2 Then       'SOUND TYPE-1.  OR.  CLAPPING!
                Me.mnu_Options_WinSound_None.Checked = False
                Me.mnu_Options_WinSound_None.Enabled = True
                Me.mnu_Options_WinSound_Clapping.Checked = True
                Me.mnu_Options_WinSound_Clapping.Enabled = False
                Me.mnu_Options_WinSound_DrumRoll.Checked = False
                Me.mnu_Options_WinSound_DrumRoll.Enabled = True
                Me.mnu_Options_WinSound_Fanfare.Checked = False
                Me.mnu_Options_WinSound_Fanfare.Enabled = True
        ElseIf WinSound = 3 Then       'SOUND TYPE-2.  OR.  DRUMROLL!
                Me.mnu_Options_WinSound_None.Checked = False
                Me.mnu_Options_WinSound_None.Enabled = True
                Me.mnu_Options_WinSound_Clapping.Checked = False
                Me.mnu_Options_WinSound_Clapping.Enabled = True
                Me.mnu_Options_WinSound_DrumRoll.Checked = True
                Me.mnu_Options_WinSound_DrumRoll.Enabled = False
                Me.mnu_Options_WinSound_Fanfare.Checked = False
                Me.mnu_Options_WinSound_Fanfare.Enabled = True
        ElseIf WinSound = 4 Then       'SOUND TYPE-3.  OR.  FANFARE!
                Me.mnu_Options_WinSound_None.Checked = False
                Me.mnu_Options_WinSound_None.Enabled = True
                Me.mnu_Options_WinSound_Clapping.Checked = False
                Me.mnu_Options_WinSound_Clapping.Enabled = True
                Me.mnu_Options_WinSound_DrumRoll.Checked = False
                Me.mnu_Options_WinSound_DrumRoll.Enabled = True
                Me.mnu_Options_WinSound_Fanfare.Checked = True
                Me.mnu_Options_WinSound_Fanfare.Enabled = False
        End If

    End Sub

    Private Sub mnu_Options_WinSound_None_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_WinSound_None.Click

        '*************************************************************************************
        'PURPOSE: TO SELECT NONE AS THE SOUND FOR WHEN THE GAME HAS BEEN WON (SOLVED)
        '*************************************************************************************

        WinSound = 1
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_WinSound_Clapping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_WinSound_Clapping.Click

        '*************************************************************************************
        'PURPOSE: TO SELECT CLAPPING AS THE SOUND WHEN THE GAME HAS BEEN WON (SOLVED)
        '*************************************************************************************

        WinSound = 2
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_WinSound_TestClapping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_WinSound_TestClapping.Click

        '*************************************************************************************
        'PURPOSE: TO ALLOW THE USER A CHANCE TO HEAR THE CLAPPING SOUND BEFORE SELECTING
        '         IT AS THE SOUND WHEN THE GAME HAS BEEN WON (SOLVED)
        '*************************************************************************************

        Refresh_Screen()
        If Sound Then
            ' clap.wav goes with WinSound 2, drum-roll.wav with 3 and fanfare.wav with 4.
            ' Previewing never changes WinSound.
            WAV_FileName = "clap.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Options_WinSound_DrumRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_WinSound_DrumRoll.Click

        '*************************************************************************************
        'PURPOSE: TO SELECT DRUMROLL AS THE SOUND FOR WHEN THE GAME HAS BEEN WON (SOLVED)
        '*************************************************************************************

        WinSound = 3
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_WinSound_TestDrumRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_WinSound_TestDrumRoll.Click

        '***************************************************************************************
        'PURPOSE: TO ALLOW THE USER A CHANCE TO HEAR THE DRUM ROLL SOUND BEFORE SELECTING
        '         IT AS THE SOUND WHEN THE GAME HAS BEEN WON (SOLVED)
        '***************************************************************************************

        Refresh_Screen()
        If Sound Then
            WAV_FileName = "drum-roll.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Options_WinSound_Fanfare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_WinSound_Fanfare.Click

        '**************************************************************************************
        'PURPOSE: TO SELECT FANFARE AS THE SOUND WHEN THE GAME HAS BEEN WON (SOLVED)
        '**************************************************************************************

        WinSound = 4
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_WinSound_TestFanfare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_WinSound_TestFanfare.Click

        '****************************************************************************************
        'PURPOSE: TO ALLOW THE USER A CHANCE TO HEAR THE FANFARE SOUND BEFORE SELECTING IT
        '         AS THE SOUND WHEN THE GAME HAS BEEN WON (SOLVED)
        '****************************************************************************************

        Refresh_Screen()
        If Sound Then
            WAV_FileName = "fanfare.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Options_ExitSound_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound.Select

        '***********************************************************************************************
        'PURPOSE: TO DESCRIBE THE SOUND SELECTION (IF ANY) FOR WHEN THE MAIN FORM HAS BEEN BEING CLOSED
        '***********************************************************************************************

        If ExitSound = 1 Then        'NO SOUND!
            Me.mnu_Options_ExitSound_None.Checked = True
            Me.mnu_Options_ExitSound_None.Enabled = False
            Me.mnu_Options_ExitSound_Harp.Checked = False
            Me.mnu_Options_ExitSound_Harp.Enabled = True
            Me.mnu_Options_ExitSound_ThankYou.Checked = False
            Me.mnu_Options_ExitSound_ThankYou.Enabled = True
        ElseIf ExitSound = 2 Then    'SOUND 1.  OR.  THE HARP!
                Me.mnu_Options_ExitSound_None.Checked = False
                Me.mnu_Options_ExitSound_None.Enabled = True
                Me.mnu_Options_ExitSound_Harp.Checked = True
                Me.mnu_Options_ExitSound_Harp.Enabled = False
                Me.mnu_Options_ExitSound_ThankYou.Checked = False
                Me.mnu_Options_ExitSound_ThankYou.Enabled = True
        Else                         'SOUND 2. OR. THANK YOU!
                Me.mnu_Options_ExitSound_None.Checked = False
                Me.mnu_Options_ExitSound_None.Enabled = True
                Me.mnu_Options_ExitSound_Harp.Checked = False
                Me.mnu_Options_ExitSound_Harp.Enabled = True
                Me.mnu_Options_ExitSound_ThankYou.Checked = True
                Me.mnu_Options_ExitSound_ThankYou.Enabled = False

        End If

    End Sub

    Private Sub mnu_Options_ExitSound_None_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound_None.Click

        '*************************************************************************************
        'PURPOSE: TO SELECT NONE AS THE SOUND FOR WHEN THE MAIN FORM HAS BEEN BEING CLOSED
        '*************************************************************************************

        ExitSound = 1
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_ExitSound_Harp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound_Harp.Click

        '*************************************************************************************
        'PURPOSE: TO SELECT HARP AS THE SOUND FOR WHEN THE MAIN FORM HAS BEEN BEING CLOSED
        '*************************************************************************************

        ExitSound = 2
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_ExitSound_TestHarp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound_TestHarp.Click

        '*************************************************************************************
        'PURPOSE: TO ALLOW THE USER A CHANCE TO HEAR THE HARP SOUND BEFORE SELECTING
        '         IT AS THE SOUND WHEN THE MAIN FORM HAS BEEN BEING CLOSED
        '*************************************************************************************

        Refresh_Screen()
        If Sound Then
            ' harp.wav goes with ExitSound 2 and thank-you.wav with 3. Previewing does not change
            ' the selection.
            WAV_FileName = "harp.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Options_ExitSound_ThankYou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound_ThankYou.Click

        '*************************************************************************************
        'PURPOSE: TO SELECT THANK YOU AS THE SOUND FOR WHEN THE MAIN FORM HAS BEEN BEING CLOSED
        '*************************************************************************************

        ExitSound = 3
        Refresh_Screen()

    End Sub

    Private Sub mnu_Options_ExitSound_TestThankYou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound_TestThankYou.Click

        '*************************************************************************************
        'PURPOSE: TO ALLOW THE USER A CHANCE TO HEAR THE THANK YOU SOUND BEFORE SELECTING
        '         IT AS THE SOUND WHEN THE MAIN FORM HAS BEEN BEING CLOSED
        '*************************************************************************************

        Refresh_Screen()
        If Sound Then
            WAV_FileName = "thank-you.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Options_ToggleSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ToggleSound.Click

        '*****************************************************************************************
        'PURPOSE: TO TOGGLE THE USE OF SOUND FROM ON TO OFF AND/OR FROM OFF TO ON.
        'NOTE:    CUSTOMIZING FILES MAY CAUSE THE CONTROLS TO DISPLAY IN THEIR DEFAULT
        '         TERMINOLOGY (E.G.CHECKED) AND NOT IN THE ALTERNATIVE TERMINOLOGY
        '         AS ESTABLISHED HERE (E.G. LET THE SOUND BE HEARD!). THE CODE ESTABLISHED HERE
        '         HOWEVER, WILL NOT BE AFFECTED.
        'THUS:    DURING A TOGGLE OFF OPERATION THE OFF STATE IS ACHIEVED IN DEFAULT VB TERMINOLOGY
        '         BY THE CODED TERM SOUND = FALSE. AND DURING A TOGGLE ON OPERATION THE ON STATE
        '         IS ACHIEVED IN DEFAULT VB TERMINOLOGY BY THE CODED TERM SOUND = TRUE.
        '*****************************************************************************************

        ' Turning sound off is silent. Turning it on sets Sound before ok.wav plays, giving the
        ' player an audible confirmation of the new state.
        If Sound Then
            Sound = False
        Else
            Sound = True
            Refresh_Screen()
            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If

    End Sub

    Private Sub mnu_Scores_GameName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_GameName.Click

        '*******************************************************************************************
        'To add the player's name to the Top-10 Scores list. NOTE that this game name is used
        'ONLY for the Top-10 lists and differs from the visible name that may be used in
        'the Games/Flip Cards activity
        'NOTE:  IF NO SAVED TOP-10 LISTS:- EXIST:    ASK FOR GAME NAME FOR THE FIRST GAME TO BE PLAYED
        '                                    DOES NOT EXIST:  ASK ONLY FOR SCORE NAME ONLY
        '                                    E.G. PROBLEM_01, PROBLEM_02, PROBLEM_03, PROBLEM_04,   etc
        '*******************************************************************************************

        Refresh_Screen()
        strTemp = PlayersName
        ' InputBox returns an empty string both when the player cancels and when OK is clicked
        ' with nothing typed, and the two cannot be told apart. Both reach the empty-name handling
        ' below. strTemp keeps the previous name so an empty answer can restore it.
        PlayersName = InputBox("Enter your " & ControlChars.Quote & "Game Name" & ControlChars.Quote & _
                               " in the space below.  " & NL & _
                                " " & NL & "Please do not exceed 15 characters.", _
                                "A Game Name is Needed for Top 10 Scores", "")
        PlayersName = Trim(PlayersName)
        I = Len(PlayersName)

        ' The Exit Do at the top lets a first answer of 15 characters or fewer skip the retry
        ' prompt entirely. For example, a 20-character entry after trimming gives I = 20, so
        ' oh-oh.wav plays (with sound on) and the player is asked again. A 15-character entry is
        ' accepted as it is.
        Do
            If I <= 15 Then Exit Do
            Refresh_Screen()
            If Sound Then
                WAV_FileName = "oh-oh.wav"
                PlayWAVfile()
            End If
            PlayersName = InputBox("The name that you entered contained more than " & NL & _
                                   "15 characters. Please try again.", "A Game Name is Needed for Top 10 Scores", "")
            ' The retry answer is trimmed before it is measured, so surrounding spaces never count
            ' toward the 15-character limit. Cancelling the retry returns an empty string, which
            ' has length 0 and ends the loop.
            PlayersName = Trim(PlayersName)
            I = Len(PlayersName)
        Loop While I > 15

        ' An empty answer with a previous name on record keeps that name. lbl_PlayersName is not
        ' touched and no sound plays.
        If PlayersName = "" And strTemp <> "" Then
            PlayersName = strTemp
            Refresh_Screen()
            Exit Sub
        Else
            PlayersName = Trim(PlayersName)
            ' The placeholder is used only when there is neither a new name nor a previous one.
            ' "Unknown Player" is 14 characters, inside the 15-character limit. MsgBox style 48
            ' shows the exclamation icon.
            If PlayersName = "" Then
                PlayersName = "Unknown Player"
                ' The label is set to the placeholder too, so it always matches PlayersName after
                ' this path.
                lbl_PlayersName.Text = PlayersName
                MsgBox("Since you have declined to enter a Game Name, " & NL & _
                       "you will be known as the " & ControlChars.Quote & "Unknown Player" & _
                       ControlChars.Quote & " until " & NL & _
                       "you decide to change your Game Name. ", 48, "Game Alert")
                Refresh_Screen()
                Exit Sub
            Else
                ' Only a name the player actually typed reaches this branch. That is the only path
                ' that plays ok.wav.
                lbl_PlayersName.Text = PlayersName
                Refresh_Screen()
                If Sound Then
                    WAV_FileName = "ok.wav"
                    PlayWAVfile()
                End If
            End If
        End If

    End Sub

    Private Sub mnu_Scores_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores.Select

    End Sub

    Private Sub mnu_Scores_View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_View.Click

        Refresh_Screen()
        ' The scores window opens modally, so this handler returns only after it closes.
        ScoresForm.ShowDialog()

    End Sub

End Class
