''' <summary>
''' Lets the user pick one of twelve numbered background colors, each shown as a radio button paired
''' with a picture box. On load, the radio button matching the current BackgroundColor is checked.
''' The OK button, or a double-click on a picture, writes the checked number back to
''' BackgroundColor, sets Background to 0 and UseColor to True, then closes the form. A single click
''' on a picture only moves the radio selection. Cancel closes the form without writing any of these
''' values.
''' </summary>
Public Class frm_Colors

#Region "Startup and Shutdown"
    ''' <summary>
    ''' Only values 1 to 12 match a Case. Any other BackgroundColor checks nothing here, so the
    ''' radio buttons keep whatever checked state the designer gave them.
    ''' </summary>
    Private Sub frm_Colors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Select the users current choice...
        Select Case BackgroundColor

            ' Each Case number maps one-to-one to the radio button with the same two-digit suffix,
            ' and MakeColorSelection reverses this mapping. For example, BackgroundColor 7 checks
            ' rad_07, and saving with rad_07 still checked writes 7 back. Keep both lists in step
            ' when adding or reordering colors.
            Case 1
                rad_01.Checked = True
            Case 2
                rad_02.Checked = True
            Case 3
                rad_03.Checked = True
            Case 4
                rad_04.Checked = True
            Case 5
                rad_05.Checked = True
            Case 6
                rad_06.Checked = True
            Case 7
                rad_07.Checked = True
            Case 8
                rad_08.Checked = True
            Case 9
                rad_09.Checked = True
            Case 10
                rad_10.Checked = True
            Case 11
                rad_11.Checked = True
            Case 12
                rad_12.Checked = True
        End Select

    End Sub
#End Region

#Region "Button Clicks"
    ''' <summary>
    ''' MakeColorSelection also closes the form, so nothing further is needed here.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        'Save away...
        MakeColorSelection()
    End Sub

    ''' <summary>
    ''' Closing without calling MakeColorSelection leaves BackgroundColor, Background and UseColor
    ''' exactly as they were before the form opened.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        'Do not save...
        Me.Close()
    End Sub
#End Region

#Region "Make Selection"
    ''' <summary>
    ''' The checks run from rad_01 upward, and the first checked button wins. If no button is
    ''' checked, BackgroundColor keeps its old value, but Background and UseColor are still set
    ''' below.
    ''' </summary>
    Private Sub MakeColorSelection()
        'Save selected color...
        If rad_01.Checked = True Then
            BackgroundColor = 1
        ElseIf rad_02.Checked = True Then
            BackgroundColor = 2
        ElseIf rad_03.Checked = True Then
            BackgroundColor = 3
        ElseIf rad_04.Checked = True Then
            BackgroundColor = 4
        ElseIf rad_05.Checked = True Then
            BackgroundColor = 5
        ElseIf rad_06.Checked = True Then
            BackgroundColor = 6
        ElseIf rad_07.Checked = True Then
            BackgroundColor = 7
        ElseIf rad_08.Checked = True Then
            BackgroundColor = 8
        ElseIf rad_09.Checked = True Then
            BackgroundColor = 9
        ElseIf rad_10.Checked = True Then
            BackgroundColor = 10
        ElseIf rad_11.Checked = True Then
            BackgroundColor = 11
        ElseIf rad_12.Checked = True Then
            BackgroundColor = 12
        End If

        'Doing this so we wont scan array for image...
        Background = 0
        ' Both assignments run on every call, whichever branch matched above. Saving a color
        ' therefore always switches the caller from an image background to a plain color.
        UseColor = True

        'Exit...
        Me.Close()
    End Sub
    ''' <summary>
    ''' A single click only checks the paired radio button. The user can still pick another color or
    ''' cancel before anything is saved.
    ''' </summary>
    Private Sub pic_Background_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_01.Click
        'Make the selection...
        rad_01.Checked = True
    End Sub
    ''' <summary>
    ''' On a double-click, the Click handler runs first and checks rad_01. MakeColorSelection then
    ''' saves 1 and closes the form, so a double-click selects and commits in one step.
    ''' </summary>
    Private Sub pic_Background_01_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_01.DoubleClick
        MakeColorSelection()
    End Sub
    ''' <summary>
    ''' Pictures 02 through 12 repeat the same click-to-select and double-click-to-commit pattern,
    ''' each tied to the radio button with its own number.
    ''' </summary>
    Private Sub pic_Background_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_02.Click
        'Make the selection...
        rad_02.Checked = True
    End Sub
    Private Sub pic_Background_02_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_02.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_03.Click
        'Make the selection...
        rad_03.Checked = True
    End Sub
    Private Sub pic_Background_03_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_03.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_04.Click
        'Make the selection...
        rad_04.Checked = True
    End Sub
    Private Sub pic_Background_04_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_04.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_05.Click
        'Make the selection...
        rad_05.Checked = True
    End Sub
    Private Sub pic_Background_05_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_05.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_06.Click
        'Make the selection...
        rad_06.Checked = True
    End Sub
    Private Sub pic_Background_06_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_06.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_07.Click
        'Make the selection...
        rad_07.Checked = True
    End Sub
    Private Sub pic_Background_07_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_07.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_08.Click
        'Make the selection...
        rad_08.Checked = True
    End Sub
    Private Sub pic_Background_08_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_08.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_09.Click
        'Make the selection...
        rad_09.Checked = True
    End Sub
    Private Sub pic_Background_09_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_09.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_10.Click
        'Make the selection...
        rad_10.Checked = True
    End Sub
    Private Sub pic_Background_10_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_10.DoubleClick
        MakeColorSelection()
    End Sub
    Private Sub pic_Background_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_11.Click
        'Make the selection...
        rad_11.Checked = True
    End Sub
    Private Sub pic_Background_11_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_11.DoubleClick
        MakeColorSelection()
    End Sub
    ''' <summary>
    ''' The twelfth picture is the last pair. A new color needs another picture and radio button
    ''' pair with these two handlers, plus a matching Case in the Load handler and a branch in
    ''' MakeColorSelection.
    ''' </summary>
    Private Sub pic_Background_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_12.Click
        'Make the selection...
        rad_12.Checked = True
    End Sub
    ''' <summary>
    ''' As with the other pictures, this commits BackgroundColor 12, because the preceding Click has
    ''' already checked rad_12.
    ''' </summary>
    Private Sub pic_Background_12_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_12.DoubleClick
        MakeColorSelection()
    End Sub
#End Region

End Class
