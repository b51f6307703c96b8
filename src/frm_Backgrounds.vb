' Lets the user pick one of twelve numbered backgrounds and stores the choice in the Background,
' BackgroundColor and UseTexture variables, which live outside this form. On load, the current
' Background number is turned into a checked radio button. OK, or a double-click on any of the
' twelve pictures, runs MakeSelection, which turns the checked radio back into a number and closes
' the form. A single click on a picture only moves the radio selection. Cancel closes the form
' without writing anything.
Option Strict Off
Option Explicit On
Public Class frm_Backgrounds
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
#End Region 
	
	''' <summary>
	''' Shows the current choice by checking the radio with the same number, for example Background
	''' = 7 checks rad_07. A value outside 1 to 12 matches no case, so the radios keep the state the
	''' designer gave them.
	''' </summary>
	Private Sub frm_Backgrounds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		Select Case Background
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
	
	''' <summary>
	''' Commits through the same path as a double-click on a picture, so both ways of confirming
	''' give the same result.
	''' </summary>
	Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
		
		MakeSelection()
		
	End Sub
	
	''' <summary>
	''' Closes without calling MakeSelection, so Background, BackgroundColor and UseTexture keep the
	''' values they had when the form opened.
	''' </summary>
	Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
		
		Me.Close()
		
	End Sub
	''' <summary>
	''' Select Case True runs the first Case whose radio is checked, testing them in order from
	''' rad_01 to rad_12. For example, with rad_04 checked, the first three tests fail and
	''' Background becomes 4. If no radio is checked, Background keeps its old value.
	''' </summary>
	Private Sub MakeSelection()
		
		Select Case True
			Case rad_01.Checked
				Background = 1
			Case rad_02.Checked
				Background = 2
			Case rad_03.Checked
				Background = 3
			Case rad_04.Checked
				Background = 4
			Case rad_05.Checked
				Background = 5
			Case rad_06.Checked
				Background = 6
			Case rad_07.Checked
				Background = 7
			Case rad_08.Checked
				Background = 8
			Case rad_09.Checked
				Background = 9
			Case rad_10.Checked
				Background = 10
			Case rad_11.Checked
				Background = 11
			Case rad_12.Checked
				Background = 12
		End Select
		
		' These two assignments run after the Select, whichever case matched or none, so
		' confirming always switches to texture mode with BackgroundColor reset to 0.
		BackgroundColor = 0
		UseTexture = True
		Me.Close()
		
	End Sub
	
	''' <summary>
	''' A single click only selects the matching radio and does not commit. The user can still
	''' confirm with OK or back out with Cancel.
	''' </summary>
	Private Sub pic_Background_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_01.Click
		
		rad_01.Checked = True
		
	End Sub
	
	''' <summary>
	''' In Windows Forms a double-click raises Click before DoubleClick, so rad_01 is already
	''' checked when MakeSelection reads the radios.
	''' </summary>
	Private Sub pic_Background_01_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_01.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_02.Click
		
		rad_02.Checked = True
		
	End Sub
	
	Private Sub pic_Background_02_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_02.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_03.Click
		
		rad_03.Checked = True
		
	End Sub
	
	Private Sub pic_Background_03_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_03.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_04.Click
		
		rad_04.Checked = True
		
	End Sub
	
	Private Sub pic_Background_04_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_04.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_05.Click
		
		rad_05.Checked = True
		
	End Sub
	
	Private Sub pic_Background_05_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_05.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_06.Click
		
		rad_06.Checked = True
		
	End Sub
	
	Private Sub pic_Background_06_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_06.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_07.Click
		
		rad_07.Checked = True
		
	End Sub
	
	Private Sub pic_Background_07_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_07.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_08.Click
		
		rad_08.Checked = True
		
	End Sub
	
	Private Sub pic_Background_08_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_08.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_09.Click
		
		rad_09.Checked = True
		
	End Sub
	
	Private Sub pic_Background_09_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_09.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	''' <summary>
	''' Pictures 10 to 12 follow the same pattern as the earlier ones: each click handler checks the
	''' radio with the same number.
	''' </summary>
	Private Sub pic_Background_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_10.Click
		
		rad_10.Checked = True
		
	End Sub
	
	Private Sub pic_Background_10_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_10.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_11.Click
		
		rad_11.Checked = True
		
	End Sub
	
	Private Sub pic_Background_11_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_11.DoubleClick
		
		MakeSelection()
		
	End Sub
	
	Private Sub pic_Background_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_12.Click
		
		rad_12.Checked = True
		
	End Sub
	
	''' <summary>
	''' Last double-click handler. Like the others, it depends on the Click handler above having
	''' checked rad_12 before MakeSelection runs.
	''' </summary>
	Private Sub pic_Background_12_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Background_12.DoubleClick
		
		MakeSelection()
		
	End Sub
End Class
