' Offers registration through a web page: Register launches the program at BrowserPath with the
' registration address, and Cancel only refreshes and closes.
Option Explicit On 

Imports System.Diagnostics.Process

Public Class frm_Register
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    Private Sub btn_Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Register.Click
        Call Screen_Refresh()

        Try
            ' Start(fileName, arguments) runs BrowserPath and passes the address as its
            ' command-line argument.
            Start(BrowserPath, "http://www.tilegames.example/games-freeware-shareware-sse_registration.html")
        Catch
            ' Any failure to launch lands here; the message repeats the address so the user can
            ' open it by hand, and the form then closes just as it does on success.
            MsgBox("This program is unable to start the default browser (MS Internet " & NL _
                 & "Explorer). Regardless of your browser preference, please select" & NL _
                 & "Browser Setup from the menu and follow the instructions so your" & NL _
                 & "browser will be able to start as intended. " & NL _
                 & "" & NL _
                 & "Website Address: http://www.tilegames.example/games-freeware-shareware-sse_registration.html", _
                   MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, _
                   "Browser Alert")
            Call Screen_Refresh()
        End Try

        Call Screen_Refresh()
        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Call Screen_Refresh()
        Me.Close()
    End Sub

End Class
