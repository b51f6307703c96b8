''' <summary>
''' Internet > Browser Setup: sets BrowserPath, which every web-page item starts and EndGame saves.
''' </summary>
Public Class frm_Browser_Setup

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frm_Browser_Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_BrowserPath.Text = BrowserPath
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        ' An empty path is refused and the dialog stays open.
        If Trim(txt_BrowserPath.Text) = "" Then
            MsgBox("Please enter the path of your web browser program.  ", MsgBoxStyle.Exclamation, "Browser Setup")
            Exit Sub
        End If
        BrowserPath = Trim(txt_BrowserPath.Text)
        Call Screen_Refresh()
        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Call Screen_Refresh()
        Me.Close()
    End Sub

End Class
