''' <summary>
''' Scores > View: the ten places of topscore.dat, score then name for each, read every time the
''' window opens. A score of 0 is an empty place.
''' </summary>
Public Class frm_Scores

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frm_Scores_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Dim PlaceScore As Double
        Dim PlaceName As String = ""

        If Not Visible Then Exit Sub
        If FrameColor = 2 Then
            BackgroundImage = FrameForm.pic_GrayTop10.Image
        Else
            BackgroundImage = FrameForm.pic_BlueTop10.Image
        End If
        lst_Scores.Items.Clear()
        FileOpen(1, strPath & "\Data\topscore.dat", OpenMode.Input)
        For Place As Integer = 1 To 10
            Input(1, PlaceScore)
            Input(1, PlaceName)
            If PlaceScore = 0 Then
                lst_Scores.Items.Add(Format(Place, "00") & ".")
            Else
                lst_Scores.Items.Add(Format(Place, "00") & ".  " & Format(PlaceScore, "0").PadLeft(5) & "  " & PlaceName)
            End If
        Next
        FileClose(1)
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

End Class
