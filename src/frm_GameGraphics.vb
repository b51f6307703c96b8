' Lets the player pick one of six tile graphic sets and stores the choice in the shared
' TileGraphics value. On load, the radio button matching the current value is checked. Clicking a
' picture checks its radio button, while OK or a picture double-click commits the choice through
' MakeSelection, which writes the value, calls Screen_Refresh and closes the form.
Option Strict On
Option Explicit On 

Public Class frm_GameGraphics
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    ''' <summary>
    ''' Maps the stored value to its radio button; a value outside 1 to 6 matches no case, so this
    ''' code checks no button.
    ''' </summary>
    Private Sub frm_GameGraphics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case TileGraphics
            Case 1 : rad_01.Checked = True
            Case 2 : rad_02.Checked = True
            Case 3 : rad_03.Checked = True
            Case 4 : rad_04.Checked = True
            Case 5 : rad_05.Checked = True
            Case 6 : rad_06.Checked = True
        End Select
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Call MakeSelection()
    End Sub

    ''' <summary>
    ''' Closes without writing TileGraphics, so any radio change made by clicking here is discarded;
    ''' Screen_Refresh still runs, as it does on OK.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Call Screen_Refresh()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Tests the buttons in order 1 to 6 and takes the first checked one; if none is checked,
    ''' TileGraphics keeps its old value but the form still refreshes and closes.
    ''' </summary>
    Private Sub MakeSelection()
        If rad_01.Checked Then
            TileGraphics = 1
        ElseIf rad_02.Checked Then
            TileGraphics = 2
        ElseIf rad_03.Checked Then
            TileGraphics = 3
        ElseIf rad_04.Checked Then
            TileGraphics = 4
        ElseIf rad_05.Checked Then
            TileGraphics = 5
        ElseIf rad_06.Checked Then
            TileGraphics = 6
        End If

        Call Screen_Refresh()
        Me.Close()
    End Sub

#Region " Other Events "

    ''' <summary>
    ''' A single click only moves the radio selection; nothing is stored until OK or a double-click.
    ''' </summary>
    Private Sub pic_Background_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_01.Click
        rad_01.Checked = True
    End Sub

    ''' <summary>
    ''' Windows Forms raises Click before DoubleClick, so rad_01 is already checked when
    ''' MakeSelection reads the buttons; the same holds for the other five pictures.
    ''' </summary>
    Private Sub pic_Background_01_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_01.DoubleClick
        Call MakeSelection()
    End Sub

    Private Sub pic_Background_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_02.Click
        rad_02.Checked = True
    End Sub

    Private Sub pic_Background_02_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_02.DoubleClick
        Call MakeSelection()
    End Sub

    Private Sub pic_Background_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_03.Click
        rad_03.Checked = True
    End Sub

    Private Sub pic_Background_03_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_03.DoubleClick
        Call MakeSelection()
    End Sub

    Private Sub pic_Background_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_04.Click
        rad_04.Checked = True
    End Sub

    Private Sub pic_Background_04_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_04.DoubleClick
        Call MakeSelection()
    End Sub

    Private Sub pic_Background_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_05.Click
        rad_05.Checked = True
    End Sub

    Private Sub pic_Background_05_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_05.DoubleClick
        Call MakeSelection()
    End Sub

    Private Sub pic_Background_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_06.Click
        rad_06.Checked = True
    End Sub

    Private Sub pic_Background_06_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_06.DoubleClick
        Call MakeSelection()
    End Sub

#End Region

End Class
