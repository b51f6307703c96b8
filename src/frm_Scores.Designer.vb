<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Scores
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lst_Scores As System.Windows.Forms.ListBox
    Friend WithEvents btn_Close As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lst_Scores = New System.Windows.Forms.ListBox()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lst_Scores
        '
        Me.lst_Scores.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_Scores.Location = New System.Drawing.Point(16, 16)
        Me.lst_Scores.Name = "lst_Scores"
        Me.lst_Scores.Size = New System.Drawing.Size(232, 160)
        Me.lst_Scores.TabIndex = 1
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Close.Location = New System.Drawing.Point(94, 188)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.TabIndex = 0
        Me.btn_Close.Text = "Close"
        '
        'frm_Scores
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(264, 220)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.lst_Scores)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frm_Scores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Top 10 Scores"
        Me.ResumeLayout(False)

    End Sub

End Class
