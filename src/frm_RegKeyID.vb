''' <summary>
''' Help > Registration Info > Key ID: the registered name and Key ID go to the key check. Only a
''' pair that passes it registers the copy and writes registration.dat in the order frm_About reads.
''' </summary>
Public Class frm_RegKeyID

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        If Trim(txt_Name.Text) = "" Or Trim(txt_KeyID.Text) = "" Then
            MsgBox("Please enter both your Registered Name and your Key ID.  ", MsgBoxStyle.Exclamation, "Registration Key ID")
            Exit Sub
        End If
        If Not Key_ID_Is_Valid(Trim(txt_Name.Text), Trim(txt_KeyID.Text)) Then
            MsgBox("The Key ID that you entered is not valid for this name.  ", MsgBoxStyle.Exclamation, "Registration Key ID")
            Exit Sub
        End If
        RegisteredName = Trim(txt_Name.Text)
        RegisteredKeyID = Trim(txt_KeyID.Text)
        RegisteredVersion = True
        FileOpen(1, strPath & "\Data\registration.dat", OpenMode.Output)
        Write(1, RegisteredName)
        Write(1, RegisteredKeyID)
        FileClose(1)
        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub

End Class
