Partial Public Class frm_About

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frm_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This form will display registration details if the user
        ' is a legitemate user of this software... otherwise,
        ' non-registered warning will be displayed.

        If RegisteredVersion = True Then
            ' The file must hold the name first and the key ID second, because Input reads fields
            ' in order into the shared RegisteredName and RegisteredKeyID, overwriting them.
            FileOpen(1, strPath & "\Data\registration.dat", OpenMode.Input)
            Input(1, RegisteredName)
            Input(1, RegisteredKeyID)
            ' Closing file number 1 frees that number for other FileOpen calls.
            FileClose(1)

            lbl_Reg_Name.Text = RegisteredName
            lbl_Reg_KeyID.Text = RegisteredKeyID
            lbl_Warning.Text = "Warning:"
            lbl_W_1.Text = " This software is protected by copyright law"
            lbl_W_2.Text = "and international treaties. Unauthorized reproduction or"
            lbl_W_3.Text = "distribution of this program will be prosecuted to the"
            lbl_W_4.Text = "maximum extent possible under the law."

        Else
            ' In this branch lbl_Reg_KeyID keeps its designer text.
            lbl_Reg_Name.Text = "Non-Registered Software"
            lbl_Warning.Text = "Reminder:"
            lbl_W_1.Text = " Please feel free to provide copies of this"
            lbl_W_2.Text = "Non-Registered program to any individual that you feel"
            lbl_W_3.Text = "would enjoy playing this fantastic game... or, at least let"
            lbl_W_4.Text = "them know how to download a free copy."

        End If

    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub
End Class
